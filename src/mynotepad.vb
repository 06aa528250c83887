Imports System.IO
Partial Public Class mynotepad
    Inherits System.Windows.Forms.Form

    'In New File
    Private Sub Mnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnew.Click
        If TextBox1.Text <> "" Then

            Dim result As MsgBoxResult

            result = MsgBox("Do you want to save Changes done in Advance Notepad?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Advanced Notepad")

            ' Yes saves first and then starts the new document; No discards the text; Cancel
            ' leaves the document untouched.
            If result = MsgBoxResult.Yes Then
                'A tag to save the file
                Msave_Click(sender, e)
                ' A save that was cancelled or failed leaves the text unlike its baseline, and the
                ' text is kept.
                If TextBox1.Text = My.Settings.laststring Then
                    TextBox1.Clear()
                    ' An empty baseline matches the cleared box, so closing straight after this
                    ' counts as having no changes.
                    My.Settings.laststring = ""
                    path.Text = ""
                    Me.Text = "Advance Notepad"
                    Me.Refresh()
                End If

            ElseIf result = MsgBoxResult.No Then
                TextBox1.Clear()
                My.Settings.laststring = ""
                path.Text = ""
                Me.Text = "Advance Notepad"
            ElseIf result = MsgBoxResult.Cancel Then

            End If
        Else
            ' An empty box has nothing to lose, so it is cleared without asking.
            TextBox1.Clear()
        End If
    End Sub
    'Things to happen when notepad form closes
    Private Sub mynotepad_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' laststring is the baseline for the unsaved-changes check, so it is emptied before the
        ' settings are written, along with the window size that Load restores.
        My.Settings.laststring = ""
        My.Settings.mysize = Me.Size
        My.Settings.Save()

    End Sub

    'Things to happen when notepad form closing
    Private Sub mynotepad_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim result As MsgBoxResult

        ' laststring holds the text as last opened or saved, so any difference from it means there
        ' are unsaved changes.
        If TextBox1.Text <> My.Settings.laststring Then

            result = MsgBox("Do you like to save changes done before closing advance notepad?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Advanced Notepad")

            If result = MsgBoxResult.Yes Then
                'A tag to save the file
                e.Cancel = True
                Msave_Click(sender, e)
                ' The window closes only when the save worked; a cancelled or failed save leaves the
                ' text unlike its baseline and keeps the window open.
                If TextBox1.Text = My.Settings.laststring Then
                    My.Settings.laststring = ""
                    My.Settings.Save()
                    e.Cancel = False
                End If
            ElseIf result = MsgBoxResult.No Then
                ' No lets the window close and drops the changes.
                e.Cancel = False

            ElseIf result = MsgBoxResult.Cancel Then
                ' Cancel keeps the window open with the text as it is.
                e.Cancel = True
            End If

        Else
            e.Cancel = False
        End If

    End Sub

    'Things to happen when form is loading
    Private Sub mynotepad_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Systemtrayicons.Icon = Me.Icon
        Dim ct As New mynotepad
        Systemtrayicons.Visible = True
        ' The size, font, colours, word wrap, toolbar and status bar saved by earlier runs are
        ' applied before the window is shown.
        Me.Size = My.Settings.mysize
        TextBox1.Font = My.Settings.myfonts
        TextBox1.WordWrap = My.Settings.wordwrap
        StatusBar.Checked = My.Settings.statusbar
        ToolBar.Checked = My.Settings.toolbar
        StatusStrip1.Visible = My.Settings.statusbar
        ToolStrip1.Visible = My.Settings.toolbar
        TextBox1.WordWrap = My.Settings.wordwrap
        Wordwrap.Checked = My.Settings.wordwrap
        TextBox1.ForeColor = My.Settings.forecolor
        TextBox1.BackColor = My.Settings.backcolor
        path.Visible = True

        ' The notes calendar opens at startup only when a note file exists for the selected date.
        If Date.Today = Calendar.MonthCalendar1.TodayDate And File.Exists(Calendar.NoteFile()) Then
            Calendar.ShowDialog()
        End If

        Try
            Dim flname As String
            ' Command() returns the command-line text, e.g. the file passed in when a document is
            ' opened with this program.
            flname = Command()
            If flname <> "" Then
                ' Quotes around a path that contains spaces are removed, so "C:\my notes.txt" in
                ' quotes becomes C:\my notes.txt.
                flname = Replace(flname, Chr(34), "")
                Dim reader As StreamReader
                reader = New StreamReader(flname)
                TextBox1.Text = reader.ReadToEnd()
                reader.Close()
                ' The loaded text becomes the baseline, so a file that was just opened does not
                ' count as changed.
                My.Settings.laststring = TextBox1.Text
                Me.Text = System.IO.Path.GetFileNameWithoutExtension(flname) + " - Advance Notepad"
                path.Text = flname
                My.Settings.Save()
            End If

        Catch ex As Exception
            ' A file that cannot be read is reported and the editor starts empty.
            MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.Critical, "Advance Notepad")
        End Try
    End Sub

    'File and Toolbar save option
    Private Sub Msave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Msave.Click
        Try
            ' An empty path means the text has never been saved or opened, so Save falls through
            ' to Save As.
            If path.Text <> "" Then
                TextBox1.SaveFile(path.Text, RichTextBoxStreamType.PlainText)
                ' After a successful write the saved text becomes the new baseline for the
                ' unsaved-changes check.
                My.Settings.laststring = TextBox1.Text
                My.Settings.Save()
            Else
                Msaveas_Click(sender, e)
                My.Settings.Save()
            End If
        Catch ex As Exception
            ' Write errors are shown to the user and not passed on.
            MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.Critical, "Advance Notepad")
        End Try
    End Sub

    'File and Toolbar Open option
    Private Sub Mopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mopen.Click
        Open.ShowDialog()
    End Sub

    'File and Toolbar save as option
    Private Sub Msaveas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Msaveas.Click
        Saveas.ShowDialog()
    End Sub

    'file and toolbar exit option
    Private Sub MExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MExit.Click
        Dim result As MsgBoxResult
        If TextBox1.Text <> My.Settings.laststring Then
            result = MsgBox("Do you like to save changes done before closing advance notepad?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Advanced Notepad")

            If result = MsgBoxResult.Yes Then
                'A tag to save the file
                Msave_Click(sender, e)
                ' If the save worked, laststring now matches the text, so the FormClosing handler
                ' does not ask again.
                Me.Close()

            ElseIf result = MsgBoxResult.No Then
                ' The text becomes the baseline, so the FormClosing handler does not ask again.
                My.Settings.laststring = TextBox1.Text
                Me.Close()
            ElseIf result = MsgBoxResult.Cancel Then

            End If
        Else
            Me.Close()
        End If

    End Sub

    'Save as file button
    Private Sub Saveas_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Saveas.FileOk
        Try
            ' The file name, window title and baseline change only after the write succeeds; a
            ' failed write leaves them as they were.
            TextBox1.SaveFile(Saveas.FileName, RichTextBoxStreamType.PlainText)
            path.Text = Saveas.FileName
            Me.Text = System.IO.Path.GetFileNameWithoutExtension(Saveas.FileName) + " - Advance Notepad"
            My.Settings.laststring = TextBox1.Text
            My.Settings.Save()
        Catch ex As Exception
            MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.Critical, "Advance Notepad")
        End Try
    End Sub

    'Open file Button
    Private Sub Open_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Open.FileOk
        Try
            ' The file is loaded as plain text, so the baseline, path and title refer to the file
            ' actually read.
            TextBox1.LoadFile(Open.FileName, RichTextBoxStreamType.PlainText)
            My.Settings.laststring = TextBox1.Text
            path.Text = Open.FileName
            Me.Text = System.IO.Path.GetFileNameWithoutExtension(Open.FileName) + " - Advance Notepad"
            My.Settings.Save()
        Catch ex As Exception
            MsgBox(ex.Message, Microsoft.VisualBasic.MsgBoxStyle.Critical, "Advance Notepad")
        End Try
    End Sub

    'Print menu
    Private Sub Mprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mprint.Click
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        ' Page ranges can be chosen, and the settings picked in the dialog are copied back to the
        ' document only when the user presses OK.
        PrintDialog1.AllowSomePages = True
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub

    'Each page takes the text that fits within its margins, in the editor's font, and the rest goes
    'on the next page. With Some Pages chosen, the pages before From are laid out but not drawn, and
    'printing stops after To.
    Private PrintedChars, PrintedPages As Integer
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim chars, lines As Integer
        Dim drawn As Boolean
        Dim layout As New StringFormat(StringFormatFlags.LineLimit)
        Dim all As Boolean = PrintDocument1.PrinterSettings.PrintRange <> Printing.PrintRange.SomePages
        ' The page is measured in points, the unit that Mono draws printed text in whatever the page
        ' unit is; the margins are in hundredths of an inch.
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim margins As New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
        Do
            PrintedPages = PrintedPages + 1
            e.Graphics.MeasureString(TextBox1.Text.Substring(PrintedChars), TextBox1.Font, margins.Size, layout, chars, lines)
            drawn = all Or PrintedPages >= PrintDocument1.PrinterSettings.FromPage
            If drawn Then
                e.Graphics.DrawString(TextBox1.Text.Substring(PrintedChars, chars), TextBox1.Font, Brushes.Black, margins, layout)
            End If
            PrintedChars = PrintedChars + chars
        Loop Until drawn Or PrintedChars >= TextBox1.TextLength
        e.HasMorePages = PrintedChars < TextBox1.TextLength And (all Or PrintedPages < PrintDocument1.PrinterSettings.ToPage)
        If Not e.HasMorePages Then
            PrintedChars = 0
            PrintedPages = 0
        End If
    End Sub

    'Page Setup 
    Private Sub PageSetupToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem1.Click

        PageSetupDialog1.Document = PrintDocument1
        ' Pages default to monochrome before the setup dialog is shown.
        PageSetupDialog1.Document.DefaultPageSettings.Color = False
        PageSetupDialog1.ShowDialog()
    End Sub

    'Edit menu
    'Undo Task
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        TextBox1.Undo()
    End Sub
    'Cut Task
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        TextBox1.Cut()
    End Sub
    'Copy Task
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        TextBox1.Copy()
    End Sub

    'Paste Task
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        TextBox1.Paste(DataFormats.GetFormat(DataFormats.Text))
    End Sub

    'Delete Task
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        ' Replacing the selection with an empty string removes it; with nothing selected the text
        ' stays the same.
        TextBox1.SelectedText = ""
    End Sub

    'Select All Task
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        TextBox1.SelectAll()

    End Sub

    'Clear All Task
    Private Sub ClearAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllToolStripMenuItem.Click
        TextBox1.Clear()

    End Sub

    'Format Menu
    'Font Setting
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontDialog1.Apply, FontToolStripMenuItem.Click
        ' The dialog's Apply button also runs this handler. OK applies and stores the font; Cancel
        ' keeps the font in use.
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FontDialog1.AllowSimulations = True
            ' The text box and the setting keep a copy, since Mono's dialog disposes the font it
            ' handed out once another is chosen.
            TextBox1.Font = New Font(FontDialog1.Font, FontDialog1.Font.Style)
            My.Settings.myfonts = TextBox1.Font
            My.Settings.Save()
        End If
    End Sub

    'Status bar
    Private Sub StatusBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBar.Click
        ' Visibility follows the menu item's check state and is saved so that Load restores it on
        ' the next run.
        If StatusBar.Checked = True Then
            StatusStrip1.Visible = True
            My.Settings.statusbar = True
            My.Settings.Save()
        Else
            StatusStrip1.Visible = False
            My.Settings.statusbar = False
            My.Settings.Save()
        End If
    End Sub

    'Toolbar 
    Private Sub ToolBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBar.Click
        ' Saved in the same way as the status bar so that Load restores it.
        If ToolBar.Checked = True Then
            ToolStrip1.Visible = True
            My.Settings.toolbar = True
            My.Settings.Save()
        Else
            ToolStrip1.Visible = False
            My.Settings.toolbar = False
            My.Settings.Save()
        End If
    End Sub

    'Word Wrap
    Private Sub Wordwrap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wordwrap.Click

        ' Stored so that Load reapplies the same wrap mode on the next run.
        If Wordwrap.Checked = True Then
            TextBox1.WordWrap = True
            My.Settings.wordwrap = True
            My.Settings.Save()
        Else
            TextBox1.WordWrap = False
            My.Settings.wordwrap = False
            My.Settings.Save()
        End If
    End Sub

    'Default zoom availability
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A zoom factor of 1 is 100 percent. Default Zoom is enabled only while the text is zoomed
        ' in or out.
        If TextBox1.ZoomFactor = 1 Then
            DefaultZoomToolStripMenuItem.Enabled = False
        Else
            DefaultZoomToolStripMenuItem.Enabled = True
        End If
    End Sub

    'Theme Menu
    'Whiteboard Default
    Private Sub WhiteBoardDefaultToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhiteBoardDefaultToolStripMenuItem.Click
        ' Each theme stores both colours together, so Load restores matching foreground and
        ' background.
        TextBox1.ForeColor = Color.Black
        My.Settings.forecolor = Color.Black
        TextBox1.BackColor = Color.White
        My.Settings.backcolor = Color.White
        My.Settings.Save()

    End Sub

    'Blackboard
    Private Sub BlackBoardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlackBoardToolStripMenuItem.Click
        TextBox1.ForeColor = Color.White
        My.Settings.forecolor = Color.White
        TextBox1.BackColor = Color.Black
        My.Settings.backcolor = Color.Black
        My.Settings.Save()

    End Sub

    'Font Colour
    Private Sub FontColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontColourToolStripMenuItem.Click
        ' Cancel keeps the colour in use.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.ForeColor = ColorDialog1.Color
            My.Settings.forecolor = ColorDialog1.Color
            My.Settings.Save()
        End If
    End Sub

    'Back Colour
    Private Sub BackColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackColourToolStripMenuItem.Click
        ' Cancel keeps the colour in use.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.BackColor = ColorDialog1.Color
            My.Settings.backcolor = ColorDialog1.Color
            My.Settings.Save()
        End If
    End Sub

    'Run Calender Option
    Private Sub CalendarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendarToolStripMenuItem.Click
        Calendar.ShowDialog()

    End Sub

    'Toolstrip button new
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The toolbar button goes through the same unsaved-changes prompt as the File menu.
        Mnew_Click(sender, e)
    End Sub
End Class

' Runs a two-pane rich-text editor window: its menus and toolbar load, save, print, format, edit
' and search text in two RichTextBox panes, and lay the panes out side by side or stacked. The
' panes' GotFocus handlers record the last one used in _focusedPane, and most editing, formatting,
' inserting and finding commands act only on that pane, so none of them can change a pane before
' one has had focus. Open loads into TextBox2, while Save, Save As and Print all use TextBox1.
' Cut, Copy and Paste pass plain text through the form's own _clipboardText field. Find steps
' through matches by carrying _findStart between clicks, and focusing a pane or a toolbar box, or
' changing the search text, restarts it from zero.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' findTextBox1 holds the search text read by the ToolStripButton3 handler, and
    ''' ToolStripTextBox1 holds the text that the ToolStripButton4 handler puts in place of
    ''' selections.
    ''' </summary>
    Friend WithEvents findTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox

    Private Sub ToolStripComboBox3_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox3.SelectedIndexChanged
        ' Keeps both the position and the shown name of the chosen entry; with no entry chosen the
        ' index is -1.
        _targetFontIndex = ToolStripComboBox3.SelectedIndex
        _targetFontName = ToolStripComboBox3.Text
    End Sub

    ''' <summary>
    ''' Each of Bold, Italic, Underline and Strikeout that is set in the request is removed when the
    ''' family does not report that style, so the result holds only styles the family offers. For
    ''' example, Bold Or Italic on a family with bold but no italic returns Bold alone.
    ''' </summary>
    Public Function GetSafeStyleForFontFamily( _
            ByVal fontFam As FontFamily, ByVal style As FontStyle) _
            As FontStyle

        ' Does the font support the requested style family?
        If (style And FontStyle.Regular) = 0 Then
            If Not fontFam.IsStyleAvailable(FontStyle.Regular) Then
                style = style And Not FontStyle.Regular
            End If
        End If

        ' Does the font support the requested bold?
        If (style And FontStyle.Bold) = FontStyle.Bold Then
            If Not fontFam.IsStyleAvailable(FontStyle.Bold) Then
                style = style And Not FontStyle.Bold
            End If
        End If

        ' Does the font support the requested italic?
        If (style And FontStyle.Italic) = FontStyle.Italic Then
            If Not fontFam.IsStyleAvailable(FontStyle.Italic) Then
                style = style And Not FontStyle.Italic
            End If
        End If

        ' Does the font support the requested underline?
        If (style And FontStyle.Underline) = FontStyle.Underline Then
            If Not fontFam.IsStyleAvailable(FontStyle.Underline) Then
                style = style And Not FontStyle.Underline
            End If
        End If

        ' Does the font support the requested strikout?
        If (style And FontStyle.Strikeout) = FontStyle.Strikeout Then
            If Not fontFam.IsStyleAvailable(FontStyle.Strikeout) Then
                style = style And Not FontStyle.Strikeout
            End If
        End If

        ' Return the filtered style.
        Return style

    End Function

    Private Sub ToolStripComboBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Stacks the panes, TextBox2 above TextBox1, both nearly the full form width. On an 800 by 600
    ''' form TextBox2 is 775 by 210 at top 70, ending at 280, and TextBox1 is 240 high at top 290,
    ''' leaving a 10-pixel gap. Setting _arrangement to 1 makes Form3_Resize keep this layout.
    ''' </summary>
    Private Sub HorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorizontalToolStripMenuItem.Click
        _arrangement = 1
        TextBox2.Width = Me.Width - 25
        TextBox2.Height = (((Me.Height - 100) / 2) - 40)
        TextBox2.Left = 5
        TextBox2.Top = 70

        TextBox1.Width = Me.Width - 25
        TextBox1.Height = ((Me.Height - 100) / 2) - 10
        TextBox1.Left = 5
        TextBox1.Top = ((Me.Height - 70) / 2) + 25
    End Sub

    ''' <summary>
    ''' Puts TextBox2 on the left and TextBox1 on the right, each half the width less margins. On an
    ''' 800 by 600 form each is 385 wide and 465 high, TextBox2 ending at 390 and TextBox1 starting
    ''' at 395. _arrangement 0 is the value Form3_Resize treats as side by side.
    ''' </summary>
    Private Sub VerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerticalToolStripMenuItem.Click
        _arrangement = 0
        TextBox2.Width = (Me.Width - 30) / 2
        TextBox2.Height = (Me.Height - 95) - 40
        TextBox2.Left = 5
        TextBox2.Top = 70

        TextBox1.Width = (Me.Width - 30) / 2
        TextBox1.Height = (Me.Height - 95) - 40
        TextBox1.Left = ((Me.Width - 30) / 2) + 10
        TextBox1.Top = 70
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        ' A failed load and a cancelled dialog end at the same message, because the error jumps to
        ' the label inside the Else branch. LoadFile with RichText raises an error for a file that
        ' is not RTF, so plain text files land there too.
        On Error GoTo OpenFailed
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            ' Replaces all of TextBox2's content; TextBox1, which Save writes, is left as it was.
            TextBox2.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.RichText)

        Else
OpenFailed:
            MsgBox("Please Open rtf  files or copy paste your data")
        End If


    End Sub


    ''' <summary>
    ''' _savedFileName is the full name Save writes to, .rtf included; _saved is 0 until a Save
    ''' through the dialog succeeds, then 1.
    ''' </summary>
    Dim _savedFileName As String, _saved As Integer

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        ' A file that can't be written jumps to SaveFailed, where its error is shown.
        On Error GoTo SaveFailed
        ' _saved is 0 until the first Save; after that Save writes straight to _savedFileName
        ' without asking again. Cancelling the dialog saves nothing.
        If (_saved = 0) Then

            If (SaveFileDialog1.ShowDialog() <> DialogResult.OK) Then Exit Sub
            ' The chosen name always gets .rtf appended, so choosing notes writes notes.rtf, while
            ' the message shows the name without it.
            TextBox1.SaveFile(SaveFileDialog1.FileName & ".rtf", RichTextBoxStreamType.RichText)
            MsgBox("File Is Saved With File Name:" & SaveFileDialog1.FileName)
            ' Reached only after SaveFile returns, so a failed write leaves _saved at 0 and the
            ' next Save shows the dialog again.
            _saved = 1
            _savedFileName = SaveFileDialog1.FileName & ".rtf"
        Else
            TextBox1.SaveFile(_savedFileName, RichTextBoxStreamType.RichText)
        End If
        Exit Sub
SaveFailed:
        MsgBox(Err.Description)
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Print raises PrintDocument1.PrintPage, handled below, to draw the page.
        If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Prints TextBox1, the pane that Save writes, in its font on one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Only plain text reaches the printer: the pane's Text is drawn in one font and black, so
        ' colours and mixed fonts in the pane are lost, and text past the bottom margin is cut
        ' off.
        e.Graphics.DrawString(TextBox1.Text, TextBox1.Font, Brushes.Black, e.MarginBounds)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        ' Writes the same way as the first Save but leaves _saved alone, so while _saved is still
        ' 0 the next Save shows the dialog anyway; the name stored here is used by Save only once
        ' Save has set _saved to 1.
        If (SaveFileDialog1.ShowDialog() <> DialogResult.OK) Then Exit Sub
        TextBox1.SaveFile(SaveFileDialog1.FileName & ".rtf", RichTextBoxStreamType.RichText)
        MsgBox("File Is Saved With File Name:" & SaveFileDialog1.FileName)
        ' Later Saves write to the file chosen here.
        _savedFileName = SaveFileDialog1.FileName & ".rtf"
    End Sub

    ''' <summary>
    ''' 0 until a pane first gets focus, then 1 for TextBox1 or 2 for TextBox2. It keeps its value
    ''' while menus, toolbar boxes and dialogs have focus, which is how those commands know the
    ''' pane.
    ''' </summary>
    Dim _focusedPane As Integer
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        If (FontDialog1.ShowDialog() <> DialogResult.OK) Then Exit Sub
        If _focusedPane = 1 Then
            TextBox1.SelectionColor = FontDialog1.Color
            ' The new Font takes only family and size, so bold, italic and other styles picked in
            ' the dialog are dropped and the selection becomes regular; with _focusedPane still 0
            ' nothing changes.
            TextBox1.SelectionFont = New Font(FontDialog1.Font.FontFamily, FontDialog1.Font.Size)
        End If

        If _focusedPane = 2 Then
            TextBox2.SelectionColor = FontDialog1.Color
            TextBox2.SelectionFont = New Font(FontDialog1.Font.FontFamily, FontDialog1.Font.Size)

        End If
    End Sub

    Private Sub BackColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackColorToolStripMenuItem.Click
        ' Colour changes need a non-empty selection in the focused pane. Otherwise only the
        ' message is shown and the dialog never opens. Cancelling the dialog changes nothing.
        If _focusedPane = 1 And TextBox1.SelectedText.Length > 0 Then
            If (ColorDialog1.ShowDialog() = DialogResult.OK) Then
                TextBox1.SelectionBackColor = ColorDialog1.Color
            End If

        ElseIf _focusedPane = 2 And TextBox2.SelectedText.Length > 0 Then
            If (ColorDialog1.ShowDialog() = DialogResult.OK) Then
                TextBox2.SelectionBackColor = ColorDialog1.Color
            End If
        Else
            MsgBox("Please Select The Text First")

        End If
    End Sub

    Private Sub ForecolorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForecolorToolStripMenuItem.Click
        ' Same rule as BackColor, but sets the text colour.
        If _focusedPane = 1 And TextBox1.SelectedText.Length > 0 Then
            If (ColorDialog1.ShowDialog() = DialogResult.OK) Then
                TextBox1.SelectionColor = ColorDialog1.Color
            End If
        ElseIf _focusedPane = 2 And TextBox2.SelectedText.Length > 0 Then
            If (ColorDialog1.ShowDialog() = DialogResult.OK) Then
                TextBox2.SelectionColor = ColorDialog1.Color
            End If
        Else
            MsgBox("Please Select The Text First")

        End If
    End Sub

    Private Sub ToolStripButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click

        ' _saved and _savedFileName are kept, so a Save after clearing overwrites the last saved
        ' file without asking.
        TextBox1.Clear()
        TextBox2.Clear()
    End Sub

    ''' <summary>
    ''' End stops the program at once, so no form closing events run and nothing prompts to save.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        End
    End Sub

    Private Sub AboutFontConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutFontConverterToolStripMenuItem.Click
        ' Shown without waiting, so the editor stays usable while it is open.
        about.Show()
    End Sub
    ''' <summary>
    ''' Same immediate stop as the Exit menu item.
    ''' </summary>
    Private Sub ToolStripButton5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        End
    End Sub

    ''' <summary>
    ''' Reapplies the layout chosen by _arrangement whenever the size changes: 0 is side by side,
    ''' any other value stacked. On an 800 by 600 form side by side each pane is 385 by 505, and
    ''' stacked both panes are 210 high with TextBox1 at 290. Halves are Doubles rounded to Integer,
    ''' so a width of 801 gives 385.5, stored as 386.
    ''' </summary>
    Private Sub Form3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If (_arrangement = 0) Then
            TextBox2.Width = (Me.Width - 30) / 2
            TextBox2.Height = (Me.Height - 95)
            TextBox2.Left = 5
            TextBox2.Top = 70

            TextBox1.Width = (Me.Width - 30) / 2
            TextBox1.Height = (Me.Height - 95)
            TextBox1.Left = ((Me.Width - 30) / 2) + 10
            TextBox1.Top = 70

        Else
            TextBox2.Width = Me.Width - 25
            TextBox2.Height = (((Me.Height - 100) / 2) - 40)
            TextBox2.Left = 5
            TextBox2.Top = 70

            TextBox1.Width = Me.Width - 25
            TextBox1.Height = ((Me.Height - 100) / 2) - 40
            TextBox1.Left = 5
            TextBox1.Top = ((Me.Height - 70) / 2) + 25
        End If

    End Sub

    Private Sub InsertDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertDateToolStripMenuItem.Click
        If (_focusedPane = 1) Then
            ' Replaces the selection, or inserts at the caret when nothing is selected; Now.Date
            ' carries a midnight time, so the string holds only the date in the current culture's
            ' format.
            TextBox1.SelectedText = Now.Date
        ElseIf (_focusedPane = 2) Then
            TextBox2.SelectedText = Now.Date
        End If
    End Sub

    Private Sub InsertTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertTimeToolStripMenuItem.Click
        If (_focusedPane = 1) Then

            ' TimeSpan.ToString gives hours, minutes, seconds and, when non-zero, seven fractional
            ' digits, such as 14:05:09.1234567.
            TextBox1.SelectedText = Now.TimeOfDay.ToString

        ElseIf (_focusedPane = 2) Then

            TextBox2.SelectedText = Now.TimeOfDay.ToString
        End If

    End Sub
    ''' <summary>
    ''' Private clipboard for Cut, Copy and Paste; the system clipboard is neither read nor written,
    ''' so text copied in other programs cannot be pasted through these menus.
    ''' </summary>
    Dim _clipboardText As String
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click

        If _focusedPane = 1 And TextBox1.SelectedText.Length > 0 Then

            _clipboardText = TextBox1.SelectedText

            ' Setting SelectedText to empty deletes the selection, which completes the cut;
            ' _clipboardText keeps the text without its formatting.
            TextBox1.SelectedText = ""
        ElseIf _focusedPane = 2 And TextBox2.SelectedText.Length > 0 Then

            _clipboardText = TextBox2.SelectedText
            TextBox2.SelectedText = ""
        Else
            MsgBox("Please Select The Text First")

        End If
    End Sub
    ''' <summary>
    ''' Index where the next Find click starts searching; set to 0 when a pane or a toolbar box gets
    ''' focus and when the search text changes.
    ''' </summary>
    Dim _findStart As Integer
    Private Sub TextBox2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        _focusedPane = 2
        _findStart = 0
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        _focusedPane = 1
        _findStart = 0
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click

        If _focusedPane = 1 And TextBox1.SelectedText.Length > 0 Then

            _clipboardText = TextBox1.SelectedText

        ElseIf _focusedPane = 2 And TextBox2.SelectedText.Length > 0 Then

            _clipboardText = TextBox2.SelectedText

        Else
            MsgBox("Please Select The Text First")

        End If
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If _focusedPane = 1 Then

            ' Inserts the last cut or copied text from either pane, so text can move between panes
            ' and be pasted any number of times.
            TextBox1.SelectedText = _clipboardText

        ElseIf _focusedPane = 2 Then

            TextBox2.SelectedText = _clipboardText
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Undo and Redo use each RichTextBox's own history, so they affect only the pane last
        ' focused.
        If _focusedPane = 1 Then

            TextBox1.Undo()

        ElseIf _focusedPane = 2 Then

            TextBox2.Undo()
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If _focusedPane = 1 Then

            TextBox1.Redo()

        ElseIf _focusedPane = 2 Then

            TextBox2.Redo()
        End If
    End Sub
    ''' <summary>
    ''' _foundAt is the index of the last search result, -1 when nothing was found; _findText is the
    ''' search text, copied from findTextBox1 on each change.
    ''' </summary>
    Dim _foundAt As Integer, _findText As String = ""
    Private Sub findTextBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findTextBox1.GotFocus
        ' Clearing the box below raises TextChanged, which empties _findText, so focusing the box
        ' also stops Find from searching until new text is typed.
        _findStart = 0
        ' The box is cleared and given the focused pane's selection font, so typed search text
        ' appears in the same font as the pane. A selection in several fonts has no font, and the
        ' box keeps its own.
        findTextBox1.Text = ""
        If _focusedPane = 1 And TextBox1.SelectionFont IsNot Nothing Then
            findTextBox1.Font = New Font(TextBox1.SelectionFont.FontFamily, TextBox1.SelectionFont.Size)

        End If
        If _focusedPane = 2 And TextBox2.SelectionFont IsNot Nothing Then
            findTextBox1.Font = New Font(TextBox2.SelectionFont.FontFamily, TextBox2.SelectionFont.Size)

        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' _findText is only set by the find box's TextChanged handler. It starts empty, so Find does
        ' nothing until a search text is typed.
        On Error Resume Next
        ' Find selects a match itself; the two selection lines repeat it with the same start and
        ' length.
        If _focusedPane = 1 And _findText.Length > 0 Then
            ' Each click continues from _findStart, so repeated clicks step through whole-word
            ' matches. A match at 10 for a 3-character word makes the next search start at 13.
            _foundAt = TextBox1.Find(_findText, _findStart, RichTextBoxFinds.WholeWord)
            ' With no further match Find returns -1, so _findStart becomes the word length minus
            ' 1, 2 for a 3-character word, and setting SelectionStart to -1 raises an error that
            ' On Error Resume Next skips; the next click then searches again from near the top.
            _findStart = _foundAt + _findText.Length

            TextBox1.SelectionStart = _foundAt
            TextBox1.SelectionLength = _findText.Length

        ElseIf _focusedPane = 2 And _findText.Length > 0 Then

            ' Same stepping for TextBox2.
            _foundAt = TextBox2.Find(_findText, _findStart, RichTextBoxFinds.WholeWord)
            _findStart = _foundAt + _findText.Length
            TextBox2.SelectionStart = _foundAt
            TextBox2.SelectionLength = _findText.Length
        End If
    End Sub

    ''' <summary>
    ''' The text typed into finddialog goes into the find box, and the Find button searches for it.
    ''' </summary>
    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        ' Setting findTextBox1.Text raises TextChanged, which sets _findText and resets
        ' _findStart, so PerformClick searches the new text from the top of the pane focused last.
        If (finddialog.ShowDialog() = DialogResult.OK) Then
            findTextBox1.Text = finddialog.TextBox1.Text
            ToolStripButton3.PerformClick()
        End If
    End Sub

    Private Sub findTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findTextBox1.TextChanged
        ' A new search text restarts searching from the top; this is the only place _findText is
        ' set.
        _findStart = 0
        _findText = findTextBox1.Text

    End Sub

    Private Sub ToolStripTextBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.GotFocus
        ' Works like the find box's GotFocus handler, clearing the box and taking the focused
        ' pane's selection font, and also restarts any search from 0.
        _findStart = 0
        ToolStripTextBox1.Text = ""
        If _focusedPane = 1 And TextBox1.SelectionFont IsNot Nothing Then
            ToolStripTextBox1.Font = New Font(TextBox1.SelectionFont.FontFamily, TextBox1.SelectionFont.Size)

        End If
        If _focusedPane = 2 And TextBox2.SelectionFont IsNot Nothing Then
            ToolStripTextBox1.Font = New Font(TextBox2.SelectionFont.FontFamily, TextBox2.SelectionFont.Size)

        End If
    End Sub

    ''' <summary>
    ''' This does not check _focusedPane. Every pane with a non-empty selection gets its selection
    ''' replaced, so both can change at once.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If TextBox1.SelectedText.Length > 0 Then
            ' An empty ToolStripTextBox1 makes this delete the selection.
            TextBox1.SelectedText = ToolStripTextBox1.Text

        End If
        If TextBox2.SelectedText.Length > 0 Then
            TextBox2.SelectedText = ToolStripTextBox1.Text

        End If
    End Sub

    Private Sub HowToUseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToUseToolStripMenuItem.Click
        ' Shown without waiting, like the about window.
        Helpform.Show()
    End Sub

End Class

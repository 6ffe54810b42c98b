' Converts rich text from one Gurmukhi font to another by reading the source box TextBox2 one
' character at a time and appending the result to TextBox1, copying each character's size, colors
' and alignment. The click handler checks that both combo boxes have a selection and shows Form2
' while it works. It then either sends the work to a dedicated routine chosen by _sourceFontIndex
' and _targetFontIndex, or runs a general loop that maps glyphs to glyphs through
' FontTables.CharacterMap, ContextualRules and ShapeMap. akhartoravvi1 maps through ModifierMap to
' Unicode characters instead, and it looks ahead to match character sequences. The handler runs
' under On Error Resume Next, so a failed lookup or font creation does not stop it, and the
' closing message reports any raised error.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Source box; each character's font, colors and alignment are read from it by selecting that
    ''' character.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Output box; it is cleared and rebuilt on each conversion.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    ''' <summary>
    ''' Selection of the font to convert from; an empty selection (index -1) stops the conversion.
    ''' </summary>
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' Selection of the font to convert to; it is checked the same way.
    ''' </summary>
    Friend WithEvents ToolStripComboBox3 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' Row indexes into the FontTables arrays; the click handler also compares them with fixed
    ''' values to pick a conversion routine.
    ''' </summary>
    Dim _sourceFontIndex As Integer, _targetFontIndex As Integer
    ''' <summary>
    ''' Compared with each character's font name, so only text in the source font is mapped.
    ''' </summary>
    Dim _sourceFontName As String, _targetFontName As String

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
            Exit Sub
        End If
        If ToolStripComboBox3.SelectedIndex = -1 Then
            MsgBox("Select Font in Which You Want To Convert")
            ToolStripComboBox3.Focus()
            Exit Sub
        End If
        TextBox1.Font = New Font("asees", 10, FontStyle.Regular)
        ' Kept as text for the completion message, which shows start and end times.
        Dim start_time_string As String = TimeOfDay
        ' From here on, a failing statement is skipped and Err keeps the error for the message at
        ' the end.
        On Error Resume Next
        Dim tracker As Int32
        Dim k_1 As Int32
        Dim lsize As Integer

        tracker = 0
        ' The bar is filled to 100 before any conversion work starts.
        ToolStripProgressBar1.Value = 0
        For k_1 = 1 To 100
            ToolStripProgressBar1.Value = k_1
        Next
        ' Form2 stays visible until the complete label hides it.
        Form2.Show()
        ' The target index is tested before the source index, so a pair where both are 149 goes to
        ' akhartoravvi1.
        If _targetFontIndex = 149 Then
            GoTo fonttobasic
        End If

        If _sourceFontIndex = 149 Then
            GoTo basictofont
        End If

        ' Targets 35, 139, 150 and 156 share one routine, and 63 has its own; any other pair falls
        ' through to the general loop below.
        Select Case _targetFontIndex
            Case 35, 139, 150, 156
                GoTo fonttosatluj
            Case 63
                GoTo fonttoGE
        End Select

        TextBox1.Visible = True
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")

            ToolStripComboBox2.Focus()

            Exit Sub

        End If
        If ToolStripComboBox3.SelectedIndex = -1 Then
            MsgBox("Select Font in Which You Want To Convert")
            ToolStripComboBox3.Focus()
            Exit Sub
        End If

        On Error Resume Next

        Dim alig As Integer
        Dim foreC As New Color, backC As New Color
        Dim j As Integer
        Dim ca As Font
        Dim akhar As Integer, firstAkhar As Integer, firstGlyph As Integer
        Dim secondAkhar As Integer, secondGlyph As Integer, glyph As Integer
        Dim code As Int32
        ca = New Font("asees", 10, FontStyle.Regular)
        Dim Str As String
        ' This loop reads no look-ahead, so the text needs no padding: the source box is left
        ' unchanged, and the loop runs to lsize - 1, the end of the text itself.
        Str = TextBox2.Text
        lsize = Len(Str)
        TextBox1.Clear()
        ' The source text is not padded here, so j covers every character, 0 to lsize - 1.
        For j = 0 To lsize - 1
            ' Selecting one character makes the Selection* properties return that character's
            ' formatting.
            TextBox2.SelectionStart = j
            TextBox2.SelectionLength = 1
            ca = TextBox2.SelectionFont
            ' A selection font with no name falls back to the source font at size 11, bold.
            If ca.Name = Nothing Then
                ca = New Font(_sourceFontName, 11, FontStyle.Bold)
            End If
            foreC = TextBox2.SelectionColor
            backC = TextBox2.SelectionBackColor
            alig = TextBox2.SelectionAlignment
            code = AscW(Str.Chars(j))
            ' Only characters in the source font are mapped; others are copied unchanged. When the
            ' source font is one of the GurmukhiLys names, every character is mapped whatever its
            ' font.
            If ca.Name = _sourceFontName Or _sourceFontName = "GurmukhiLys-010" Or _sourceFontName = "GurmukhiLys-010Condensed" Or _sourceFontName = "GurmukhiLys-010Italic" Or _sourceFontName = "GurmukhiLys-010Thin" Or _sourceFontName = "GurmukhiLys-010Wide" Or _sourceFontName = "GurmukhiLys-020" Or _sourceFontName = "GurmukhiLys-020BoldItaic" Or _sourceFontName = "GurmukhiLys-020Condensed" Or _sourceFontName = "GurmukhiLys-020Thin" Or _sourceFontName = "GurmukhiLys-020Wide" Or _sourceFontName = "GurmukhiLys-030" Or _sourceFontName = "GurmukhiLys-030Condensed" Or _sourceFontName = "GurmukhiLys-030Thin" Or _sourceFontName = "GurmukhiLys-030Wide" Or _sourceFontName = "GurmukhiLys-040" Or _sourceFontName = "GurmukhiLys-040Condensed" Or _sourceFontName = "GurmukhiLys-040Wide" Then

                ' CharacterMap turns the source code point into an index; ShapeMap later turns
                ' that index into a glyph code of the target font.
                akhar = FontTables.CharacterMap(_sourceFontIndex, code)
                ' Indexes 403 to 455 each stand for two glyphs, given by the two ContextualRules
                ' entries for that index.
                If akhar > 402 And akhar < 456 Then
                    firstAkhar = FontTables.ContextualRules(_sourceFontIndex, akhar, 0)
                    firstGlyph = FontTables.ShapeMap(_targetFontIndex, firstAkhar)
                    TextBox1.AppendText(ChrW(firstGlyph))
                    secondAkhar = FontTables.ContextualRules(_sourceFontIndex, akhar, 1)
                    secondGlyph = FontTables.ShapeMap(_targetFontIndex, secondAkhar)
                    TextBox1.AppendText(ChrW(secondGlyph))
                    ' tracker = 1 makes the formatting step below select both appended characters
                    ' instead of one.
                    tracker = 1
                    GoTo FormatOutput
                End If
                glyph = FontTables.ShapeMap(_targetFontIndex, akhar)
            Else
                ' Characters in other fonts keep their code point unchanged.
                glyph = code
            End If
            TextBox1.AppendText(ChrW(glyph))
FormatOutput:
            ' It selects the last 1 + tracker characters; with an output length of 10 and tracker
            ' = 1, SelectionStart = 8 and SelectionLength = 2.
            TextBox1.SelectionStart = TextBox1.Text.Length - 1 - tracker
            TextBox1.SelectionLength = 1 + tracker
            ' Reset so that the next single-glyph character selects only itself.
            tracker = 0
            ' Source-font characters take the target font at their own size; any other character
            ' keeps its own font.
            If ca.Name = _sourceFontName Then
                On Error Resume Next
                ' These targets are always set Bold, whatever the style of the source character.
                If _targetFontName = "Akhar" Or _targetFontName = "Janmejadr" Or _targetFontName = "DRChatrikWeb" Or _targetFontName = "Gul-P1-Bold" Or _targetFontName = "PUN-AdhunikB" Or _targetFontName = "Chatrik" Or _targetFontName = "Gul-P3Bold" Or _targetFontName = "Gul-P4Bold" Or _targetFontName = "Gul-P5Bold" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmeja2000WB" Or _targetFontName = "Gurbani-Lipi" Then
                    TextBox1.SelectionFont = New Font(_targetFontName, ca.Size, FontStyle.Bold)

                Else

                    TextBox1.SelectionFont = New Font(_targetFontName, ca.Size, ca.Style)
                End If
            Else
                TextBox1.SelectionFont = New Font(ca.Name, ca.Size, ca.Style)
            End If

            ' For a GurmukhiLys source and one of the listed targets, this replaces the font set
            ' just above with a Bold one.
            If (_sourceFontName = "GurmukhiLys-010" Or _sourceFontName = "GurmukhiLys-010Condensed" Or _sourceFontName = "GurmukhiLys-010Italic" Or _sourceFontName = "GurmukhiLys-010Thin" Or _sourceFontName = "GurmukhiLys-010Wide" Or _sourceFontName = "GurmukhiLys-020" Or _sourceFontName = "GurmukhiLys-020BoldItaic" Or _sourceFontName = "GurmukhiLys-020Condensed" Or _sourceFontName = "GurmukhiLys-020Thin" Or _sourceFontName = "GurmukhiLys-020Wide" Or _sourceFontName = "GurmukhiLys-030" Or _sourceFontName = "GurmukhiLys-030Condensed" Or _sourceFontName = "GurmukhiLys-030Thin" Or _sourceFontName = "GurmukhiLys-030Wide" Or _sourceFontName = "GurmukhiLys-040" Or _sourceFontName = "GurmukhiLys-040Condensed" Or _sourceFontName = "GurmukhiLys-040Wide") And (_targetFontName = "Akhar" Or _targetFontName = "DRChatrikWeb" Or _targetFontName = "Gul-P1-Bold" Or _targetFontName = "PUN-AdhunikB" Or _targetFontName = "Chatrik" Or _targetFontName = "Gul-P3Bold" Or _targetFontName = "Gul-P4Bold" Or _targetFontName = "Gul-P5Bold" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmeja2000WB" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmejadr") Then
                TextBox1.SelectionFont = New Font(_targetFontName, ca.Size, FontStyle.Bold)

            ElseIf _sourceFontName = "GurmukhiLys-010" Or _sourceFontName = "GurmukhiLys-010Condensed" Or _sourceFontName = "GurmukhiLys-010Italic" Or _sourceFontName = "GurmukhiLys-010Thin" Or _sourceFontName = "GurmukhiLys-010Wide" Or _sourceFontName = "GurmukhiLys-020" Or _sourceFontName = "GurmukhiLys-020BoldItaic" Or _sourceFontName = "GurmukhiLys-020Condensed" Or _sourceFontName = "GurmukhiLys-020Thin" Or _sourceFontName = "GurmukhiLys-020Wide" Or _sourceFontName = "GurmukhiLys-030" Or _sourceFontName = "GurmukhiLys-030Condensed" Or _sourceFontName = "GurmukhiLys-030Thin" Or _sourceFontName = "GurmukhiLys-030Wide" Or _sourceFontName = "GurmukhiLys-040" Or _sourceFontName = "GurmukhiLys-040Condensed" Or _sourceFontName = "GurmukhiLys-040Wide" Then

                TextBox1.SelectionFont = New Font(_targetFontName, ca.Size, ca.Style)


            End If


            ' Colors and alignment come from the source character, whichever font branch ran.
            TextBox1.SelectionColor = foreC
            TextBox1.SelectionBackColor = backC
            TextBox1.SelectionAlignment = alig

        Next
        ' The general loop skips the labelled routines and goes straight to the shared ending.
        GoTo complete
' Each label calls one conversion routine and then joins the shared ending at complete.
basictofont:
        ravvitoakhar1()
        GoTo complete
fonttosatluj:
        akhartosatluj1()
        GoTo complete
fonttobasic:

        akhartoravvi1()
        GoTo complete
fonttoGE:

        akhartoGurmukhi_IIGS1()
' Every path, including the general loop, ends here, hiding Form2 and reporting the result.
complete:
        ToolStripComboBox3.Focus()
        Form2.Hide()
        Dim s3 As String
        ' Read after the conversion, so the two times bracket the whole run.
        Dim end_time_string As String = TimeOfDay
        s3 = " ਫੌਂਟ ਤਬਦੀਲ ਹੋ ਗਿਆ ਹੈ  " & vbCrLf & " Strat Time " & start_time_string & vbCrLf & " End Time  " & end_time_string
        ' A conversion routine that stopped on an error gives the error instead of the times.
        If Err.Number > 0 Then
            MsgBox(Err.Description)
        Else
            MsgBox(s3)
        End If
    End Sub
    ''' <summary>
    ''' Converts source-font text into Unicode Gurmukhi characters, using ModifierMap instead of
    ''' ShapeMap, and matches multi-character source sequences by looking at the next two
    ''' characters. When a sequence is consumed, j is moved forward inside the For loop, so the
    ''' skipped characters are never read on their own. Their formatting is not read either: the
    ''' whole group takes the font, colors and alignment of its first character.
    ''' </summary>
    Sub akhartoravvi1()
        TextBox1.Font = New Font("Asees", 10, FontStyle.Regular)

        Dim akhar As Integer
        Dim firstUnicode As Integer, nextUnicode As Integer, nextAkhar As Integer, nextNextAkhar As Integer
        Dim alig As Integer
        Dim j As Integer
        Dim lsize As Integer

        Dim Str As String
        Dim ro As Integer, ro1 As Integer
        TextBox1.Visible = True

        ' Only the source selection is checked here; the caller has already checked both.
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")

            ToolStripComboBox2.Focus()
            TextBox2.LanguageOption = System.Windows.Forms.RichTextBoxLanguageOptions.AutoFontSizeAdjust
            Exit Sub

        End If



        ' Three spaces are added so that the look-ahead at j + 1 and j + 2 stays inside the
        ' string.
        Str = TextBox2.Text & "   "

        TextBox1.Font = New Font("Raavi", 14, FontStyle.Regular)
        TextBox1.LanguageOption = System.Windows.Forms.RichTextBoxLanguageOptions.AutoFontSizeAdjust


        Dim nextCode As Integer
        Dim nextNextCode As Integer

        Dim foreC As New Color
        Dim backC As New Color


        Dim ca As Font
        ca = New Font("asees", 10, FontStyle.Regular)
        Dim code As Int32

        lsize = Len(Str)
        TextBox1.Clear()


        ' The loop stops at lsize - 4, so none of the three padding spaces is converted. For
        ' "ab" plus padding, lsize = 5 and j runs 0 to 1.
        For j = 0 To lsize - 4
            ' The output length before this character's output is appended.
            Dim outStart As Integer = TextBox1.Text.Length
            TextBox2.SelectionStart = j
            TextBox2.SelectionLength = 1
            ca = TextBox2.SelectionFont
            foreC = TextBox2.SelectionColor
            backC = TextBox2.SelectionBackColor
            alig = TextBox2.SelectionAlignment
            code = AscW(Str.Chars(j))


            ' Only characters in the source font go through the tables; the rest keep their code
            ' point and their own font.
            If ca.Name = _sourceFontName Then

                akhar = FontTables.CharacterMap(_sourceFontIndex, code)
                ' Indexes 403 to 454 split into two ContextualRules entries, ro and ro1, which are
                ' handled as a pair.
                If akhar > 402 And akhar < 455 Then

                    ro = FontTables.ContextualRules(_sourceFontIndex, akhar, 0)
                    ' firstUnicode is only appended when none of the fixed ro/ro1 pairs below
                    ' matches.
                    firstUnicode = FontTables.ModifierMap(0, ro)
                    ro1 = FontTables.ContextualRules(_sourceFontIndex, akhar, 1)
                    ' Known ro/ro1 pairs from ContextualRules are matched before the general path.
                    ' Each match appends a fixed Gurmukhi sequence and skips the general path's
                    ' ModifierMap output.
                    If ro = 97 And ro1 = 117 Then
                        TextBox1.AppendText("ਉ")
                        GoTo Jump1
                    End If
                    If ro = 101 And ro1 = 121 Then
                        TextBox1.AppendText("ਏ")
                        GoTo Jump1
                    End If
                    If ro = 69 And ro1 = 89 Then
                        TextBox1.AppendText("ਐ")
                        GoTo Jump1
                    End If
                    If ro = 72 And ro1 = 111 Then
                        TextBox1.AppendText("੍")
                        TextBox1.AppendText("ਹ")
                        TextBox1.AppendText("ੋ")
                        GoTo Jump1
                    End If
                    If ro = 72 And ro1 = 121 Then
                        TextBox1.AppendText("੍")
                        TextBox1.AppendText("ਹ")
                        TextBox1.AppendText("ੇ")
                        GoTo Jump1
                    End If
                    If ro = 82 And ro1 = 192 Then
                        TextBox1.AppendText("੍")
                        TextBox1.AppendText("ਰ")
                        TextBox1.AppendText("ੰ")
                        GoTo Jump1
                    End If
                    If ro = 192 And ro1 = 117 Then
                        TextBox1.AppendText("ੁ")
                        TextBox1.AppendText("ੰ")
                        GoTo Jump1
                    End If
                    If ro = 192 And ro1 = 85 Then
                        TextBox1.AppendText("ੂ")
                        TextBox1.AppendText("ੰ")
                        GoTo Jump1
                    End If
                    If ro = 83 And ro1 = 117 Then
                        TextBox1.AppendText("ੁ")
                        TextBox1.AppendText("ੱ")
                        GoTo Jump1
                    End If
                    If ro = 121 And ro1 = 72 Then
                        TextBox1.AppendText("੍")
                        TextBox1.AppendText("ਹ")
                        TextBox1.AppendText("ੇ")
                        GoTo Jump1
                    End If
                    If ro = 72 And ro1 = 89 Then
                        TextBox1.AppendText("੍")
                        TextBox1.AppendText("ਹ")
                        TextBox1.AppendText("ੈ")
                        GoTo Jump1
                    End If

                    If ro = 121 And ro1 = 205 Then
                        TextBox1.AppendText("੍")
                        TextBox1.AppendText("ਵ")
                        TextBox1.AppendText("ੇ")
                        GoTo Jump1
                    End If

                    If ro = 89 And ro1 = 205 Then
                        TextBox1.AppendText("੍")
                        TextBox1.AppendText("ਵ")
                        TextBox1.AppendText("ੈ")
                        GoTo Jump1
                    End If
                    ' The general pair path: it appends the first part, and then either a fixed
                    ' sequence for ro1 = 82 or 162, or ModifierMap of ro1.
                    TextBox1.AppendText(ChrW(firstUnicode))
                    If ro1 = 82 Then
                        TextBox1.AppendText("੍")
                        TextBox1.AppendText("ਰ")
                        GoTo Jump1
                    End If
                    If ro1 = 162 Then
                        TextBox1.AppendText("ਾ")
                        TextBox1.AppendText("ਂ")
                        GoTo Jump1
                    End If
                    ro = FontTables.ModifierMap(0, ro1)
                    TextBox1.AppendText(ChrW(ro))
                    GoTo Jump1
                End If

                ro = FontTables.ModifierMap(0, akhar)
                ' The look-ahead reads j + 1 and j + 2, which the padding keeps inside the text.
                If j < lsize - 3 Then
                    nextCode = AscW(Str.Chars(j + 1))
                    nextAkhar = FontTables.CharacterMap(_sourceFontIndex, nextCode)

                    nextNextCode = AscW(Str.Chars(j + 2))
                    nextNextAkhar = FontTables.CharacterMap(_sourceFontIndex, nextNextCode)

                End If
                ' Index 162 becomes two characters, and it is checked before any look-ahead
                ' pattern.
                If akhar = 162 Then
                    TextBox1.AppendText("ਾ")
                    TextBox1.AppendText("ਂ")
                    GoTo Jump1
                End If
                '   ਨਮੂਂ
                If akhar = 110 And nextAkhar = 77 And nextNextAkhar = 85 Then
                    TextBox1.AppendText("ਨ")
                    TextBox1.AppendText("ੂ")
                    TextBox1.AppendText("ੰ")
                    ' The For loop's own step adds one more, so the next iteration starts after
                    ' all three consumed characters.
                    j = j + 2

                    GoTo Jump1
                End If

                '   ਨਮੰੂਂ
                If akhar = 110 And nextAkhar = 77 And nextNextAkhar = 168 Then
                    TextBox1.AppendText("ਨ")
                    TextBox1.AppendText("ੂ")
                    TextBox1.AppendText("ੰ")
                    j = j + 2

                    GoTo Jump1
                End If

                ' ਣਿਆਂ   = E w
                If akhar = 69 And nextAkhar = 119 Then
                    TextBox1.AppendText("ਆ")
                    ' The pair counts as one unit: skipping nextAkhar means it is not converted
                    ' again on the next iteration.
                    j = j + 1

                    GoTo Jump1
                End If
                ' ਣਿਆਂ   = E  ਂ
                If akhar = 69 And nextAkhar = 162 Then
                    TextBox1.AppendText("ਆ")
                    TextBox1.AppendText("ਂ")
                    j = j + 1
                    GoTo Jump1
                End If
                '  ਇ                     i  e
                If akhar = 105 And nextAkhar = 101 Then
                    TextBox1.AppendText("ਇ")
                    j = j + 1
                    GoTo Jump1
                End If
                '  ਈ
                If akhar = 101 And nextAkhar = 73 Then
                    TextBox1.AppendText("ਈ")
                    j = j + 1
                    GoTo Jump1
                End If
                ' ਉ                    a u
                If akhar = 97 And nextAkhar = 117 Then
                    TextBox1.AppendText("ਉ")
                    j = j + 1
                    GoTo Jump1
                End If
                '    ਊ
                If akhar = 97 And nextAkhar = 85 Then
                    TextBox1.AppendText("ਊ")
                    j = j + 1
                    GoTo Jump1
                End If

                '   ਏ                   e y
                If akhar = 101 And nextAkhar = 121 Then
                    TextBox1.AppendText("ਏ")
                    j = j + 1
                    GoTo Jump1
                End If

                '   ਐ                   E Y
                If akhar = 69 And nextAkhar = 89 Then
                    TextBox1.AppendText("ਐ")
                    j = j + 1
                    GoTo Jump1
                End If
                If akhar = 69 And nextAkhar = 79 Then
                    TextBox1.AppendText("ਔ")
                    j = j + 1
                    GoTo Jump1
                End If


                ' Single indexes from here to 402 produce fixed sequences that need no look-ahead,
                ' and they do not advance j.
                If akhar = 87 Or akhar = 205 Then
                    TextBox1.AppendText("੍")
                    TextBox1.AppendText("ਵ")
                    GoTo Jump1
                End If

                If akhar = 206 Then
                    TextBox1.AppendText("੍")
                    TextBox1.AppendText("ਯ")
                    GoTo Jump1
                End If

                If akhar = 207 Then
                    TextBox1.AppendText("੍")
                    TextBox1.AppendText("ਯ")
                    GoTo Jump1
                End If

                If akhar = 174 Or akhar = 82 Then
                    TextBox1.AppendText("੍")
                    TextBox1.AppendText("ਰ")
                    GoTo Jump1
                End If

                If akhar = 402 Then
                    TextBox1.AppendText("ਨ")
                    TextBox1.AppendText("ੂ")
                    TextBox1.AppendText("ੰ")
                    GoTo Jump1
                End If

                If akhar = 83 And nextAkhar = 117 Then
                    TextBox1.AppendText("ੁ")
                    TextBox1.AppendText("ੱ")
                    j = j + 1

                    GoTo Jump1
                End If
                If akhar = 77 And nextAkhar = 82 Then
                    TextBox1.AppendText("੍")
                    TextBox1.AppendText("ਰ")
                    TextBox1.AppendText("ੰ")
                    j = j + 1
                    GoTo Jump1
                End If

                If akhar = 77 And nextAkhar = 85 Then
                    TextBox1.AppendText("ੂ")
                    TextBox1.AppendText("ੰ")
                    j = j + 1
                    GoTo Jump1

                End If
                ' nextAkhar is the character between the pair. It is emitted first, then the
                ' subjoined consonant and the vowel sign, and j skips both look-ahead characters.
                If akhar = 105 And nextNextAkhar = 82 Then
                    ro = FontTables.ModifierMap(0, nextAkhar)
                    TextBox1.AppendText(ChrW(ro))
                    TextBox1.AppendText("੍")
                    TextBox1.AppendText("ਰ")
                    TextBox1.AppendText("ਿ")
                    j = j + 2
                    GoTo Jump1
                End If
                If akhar = 105 And nextNextAkhar = 174 Then
                    ro = FontTables.ModifierMap(0, nextAkhar)
                    TextBox1.AppendText(ChrW(ro))
                    TextBox1.AppendText("੍")
                    TextBox1.AppendText("ਰ")
                    TextBox1.AppendText("ਿ")
                    j = j + 2
                    GoTo Jump1
                End If

                If akhar = 105 And nextNextAkhar = 72 Then
                    ro = FontTables.ModifierMap(0, nextAkhar)
                    TextBox1.AppendText(ChrW(ro))

                    TextBox1.AppendText("੍")
                    TextBox1.AppendText("ਹ")
                    TextBox1.AppendText("ਿ")
                    j = j + 2
                    GoTo Jump1
                End If

                ' Index 72 alone is checked after the 105 patterns, so a 72 that ends such a
                ' pattern is consumed there first.
                If akhar = 72 Then
                    TextBox1.AppendText("੍")
                    TextBox1.AppendText("ਹ")
                    GoTo Jump1
                End If
                ' Unicode value is calculated here
                ro = FontTables.ModifierMap(0, akhar)

                ' When the mapped value is 2623, the next source character is mapped and appended
                ' first, and ro is appended after it at the shared append below, which reverses
                ' the order of the pair.
                If ro = 2623 Then

                    j = j + 1
                    code = AscW(Str.Chars(j))
                    akhar = FontTables.CharacterMap(_sourceFontIndex, code)

                    nextUnicode = FontTables.ModifierMap(0, akhar)
                    TextBox1.AppendText(ChrW(nextUnicode))
                End If


            Else
                ' Characters outside the source font keep their code point.
                ro = code
            End If

            ' Reached only by paths that leave a single code in ro; the paths that append fixed
            ' sequences jump past it.
            TextBox1.AppendText(ChrW(ro))
Jump1:
            ' Everything appended for this character is selected, so it all gets the formatting.
            TextBox1.SelectionStart = outStart
            TextBox1.SelectionLength = TextBox1.Text.Length - outStart

            ' Source-font output takes the target font with the source size and style; other
            ' characters keep their own font.
            If ca.Name = _sourceFontName Then

                ' From here on, errors in this routine are skipped instead of ending it.
                On Error Resume Next

                TextBox1.SelectionFont = New Font(_targetFontName, ca.Size, ca.Style)


            Else
                TextBox1.SelectionFont = New Font(ca.Name, ca.Size, ca.Style)
            End If
            TextBox1.SelectionColor = foreC
            TextBox1.SelectionBackColor = backC
            TextBox1.SelectionAlignment = alig
        Next

    End Sub
End Class

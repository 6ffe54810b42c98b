Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds TextBox1 from TextBox2 one character at a time. Each character is passed through
    ''' FontTables, and a look-ahead of up to three characters lets pairs and triples merge or
    ''' reorder. The source character's font, colours and alignment are then copied onto every glyph
    ''' it produced. The method reads _sourceFontName, _targetFontName and _targetFontIndex, so
    ''' these must be set before it is called.
    ''' </summary>
    Public Sub ravvitoakhar1()
        TextBox1.Font = New System.Drawing.Font("asees", 10, FontStyle.Regular)
        TextBox1.Visible = True
        ' With no source font selected, nothing is converted. TextBox1 keeps the font and
        ' visibility set above, but its old text is not cleared.
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
            TextBox2.LanguageOption = RichTextBoxLanguageOptions.AutoFontSizeAdjust
            Exit Sub
        End If

        ' This is reached only when a font is selected, and it replaces the font set at the start
        ' for the rest of the conversion.
        TextBox1.Font = New System.Drawing.Font("Raavi", 14, FontStyle.Regular)
        TextBox1.LanguageOption = RichTextBoxLanguageOptions.AutoFontSizeAdjust

        Dim code, code1, code2, code3, akhar, glyph, glyph1, glyph2, glyph3 As Integer
        Dim sourceText As String
        Dim alignment As HorizontalAlignment
        Dim f1 As Font
        Dim foreColour As Color
        Dim backColour As Color
        ' f1 is overwritten with each character's own selection font before it is first read.
        f1 = New System.Drawing.Font("asees", 10, FontStyle.Regular)
        ' This padding goes on a local copy only, so the source box is left unchanged.
        sourceText = TextBox2.Text & "   "
        ' For the input "ab", the padded length is 5, so the loop runs i = 0 to 1.
        Dim textLength As Integer = Len(sourceText)


        ' The box is cleared first so that each outStart measures from the start of the converted
        ' text.
        TextBox1.Clear()

        ' The three padding spaces let the lookahead read up to i + 3 without running past the
        ' text; the loop stops before reaching them.
        For i As Integer = 0 To textLength - 4
            ' The output length before this character's glyphs are appended.
            Dim outStart As Integer = Len(TextBox1.Text)
            ' Selecting one character is how its font, colours and alignment are read. As a side
            ' effect, TextBox2's selection ends on the last converted character.
            TextBox2.SelectionStart = i
            TextBox2.SelectionLength = 1
            f1 = TextBox2.SelectionFont
            foreColour = TextBox2.SelectionColor
            backColour = TextBox2.SelectionBackColor
            alignment = TextBox2.SelectionAlignment
            ' AscW gives the UTF-16 code, which is also the column read from ModifierMap row 1.
            code = AscW(sourceText(i))
            ' Only characters in the source font are converted. Any other character is copied
            ' unchanged with its own font.
            If f1.Name = _sourceFontName Then

                ' Each code point is looked up in ModifierMap row 1, and the result indexes the
                ' target font's row of ShapeMap.
                akhar = FontTables.ModifierMap(1, code)
                ' glyph is what gets appended after the rule chain when no rule below jumps past
                ' that append.
                glyph = FontTables.ShapeMap(_targetFontIndex, akhar)
                ' The next three characters are mapped while the third of them lies within the
                ' padded text, so the last character of the text gets its own look-ahead too.
                If i < textLength - 3 Then
                    ' i never goes above textLength - 4, so this branch runs for every converted
                    ' character and i + 3 always falls inside the padded text.
                    code1 = AscW(sourceText(i + 1))
                    akhar = FontTables.ModifierMap(1, code1)
                    glyph1 = FontTables.ShapeMap(_targetFontIndex, akhar)


                    code2 = AscW(sourceText(i + 2))
                    akhar = FontTables.ModifierMap(1, code2)
                    glyph2 = FontTables.ShapeMap(_targetFontIndex, akhar)


                    code3 = AscW(sourceText(i + 3))
                    akhar = FontTables.ModifierMap(1, code3)
                    glyph3 = FontTables.ShapeMap(_targetFontIndex, akhar)
                End If



                '  ekhar
                If code = 2616 And code1 = 2620 Then
                    ' A letter followed by 2620 (U+0A3C, nukta) becomes one precomposed glyph.
                    ' Both characters are consumed, so i skips the nukta.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 200)))
                    ' Changing i inside the For body is how extra characters are consumed. Next
                    ' adds one more, so with i = 4 the loop skips 5 and resumes at 6.
                    i = i + 1
                    ' Jumping here skips the default append of glyph, so only the merged glyph is
                    ' written, and it is still formatted.
                    GoTo FormatOutput

                ElseIf code = 2582 And code1 = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 201)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2583 And code1 = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 202)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2588 And code1 = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 203)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2603 And code1 = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 204)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2610 And code1 = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 220)))
                    i = i + 1
                    GoTo FormatOutput


                ElseIf code = 2566 And code1 = 2562 Then
                    ' This pair rule must stay ahead of the single 2566 rule below. Otherwise the
                    ' single rule would match first and write column 119 instead of 162.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 69)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 162)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2622 And code1 = 2562 Then
                    ' Two input characters produce just one glyph here.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 162)))
                    i = i + 1
                    GoTo FormatOutput

                ElseIf code = 2566 Then
                    ' Independent vowels are written as a carrier glyph plus a sign glyph, so two
                    ' characters are appended for one input character.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 69)))
                    ' For example, a lone 2566 appends ShapeMap columns 69 and then 119. The
                    ' output grows by two, and the formatting selection covers both.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 119)))
                    GoTo FormatOutput

                ElseIf code = 2567 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 105)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 101)))
                    GoTo FormatOutput

                ElseIf code = 2568 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 101)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 73)))
                    GoTo FormatOutput

                ElseIf code = 2569 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 97)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 117)))
                    GoTo FormatOutput


                ElseIf code = 2570 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 97)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 85)))
                    GoTo FormatOutput
                ElseIf code = 2575 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 101)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 121)))
                    GoTo FormatOutput
                ElseIf code = 2576 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 69)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 89)))
                    GoTo FormatOutput
                ElseIf code = 2580 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 69)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 79)))
                    GoTo FormatOutput

                ElseIf code = 2637 And code1 = 2613 Then
                    ' Each pair that starts with 2637 and is followed by one of the listed codes
                    ' becomes one glyph from a fixed ShapeMap column.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 87)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2637 And code1 = 2591 Then
                    ' ShapeMap columns here go as high as 8224, so the target font's row must be
                    ' at least that wide. Otherwise the lookup throws IndexOutOfRangeException.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 8224)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2637 And code1 = 2596 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 339)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2637 And code1 = 2600 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 732)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2637 And code1 = 2607 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 206)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2637 And code1 = 2507 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 207)))
                    i = i + 1
                    GoTo FormatOutput

                ElseIf code = 2637 And code1 = 2586 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 231)))
                    i = i + 1
                    GoTo FormatOutput


                ElseIf code1 = 2637 And code2 = 2608 And code3 = 2623 Then
                    ' These triple rules test code1, not code, so they fire on the character
                    ' before 2637. glyph3 is written ahead of the base glyph, and then column 82
                    ' follows. Four inputs become three glyphs, and with i = 2 the loop next runs
                    ' at 6.
                    TextBox1.AppendText(ChrW(glyph3))
                    TextBox1.AppendText(ChrW(glyph))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 82)))
                    i = i + 3
                    GoTo FormatOutput

                ElseIf code1 = 2637 And code2 = 2617 And code3 = 2623 Then
                    TextBox1.AppendText(ChrW(glyph3))
                    TextBox1.AppendText(ChrW(glyph))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 72)))
                    i = i + 3
                    GoTo FormatOutput


                ElseIf code = 2637 And code1 = 2608 Then
                    ' This runs only when 2637 is the current character. When 2637 comes after a
                    ' character and is followed by 2608 and 2623, the triple rule above has
                    ' already consumed it.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 82)))
                    i = i + 1
                    GoTo FormatOutput
                ElseIf code = 2637 And code1 = 2617 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 72)))
                    i = i + 1
                    GoTo FormatOutput


                ElseIf code = 2600 And code1 = 2626 And code2 = 2672 Then
                    ' Three input characters collapse into one glyph, so i advances by 2.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 402)))
                    ' For example, i = 7 becomes 9, and Next moves to 10, past all three
                    ' characters.
                    i = i + 2
                    GoTo FormatOutput

                ElseIf code1 = 2623 Then
                    ' Because this is the last rule in the chain, it applies only when nothing
                    ' earlier matched. The following 2623 is written before the current glyph,
                    ' which swaps their order, and both characters are consumed.
                    TextBox1.AppendText(ChrW(glyph1))
                    TextBox1.AppendText(ChrW(glyph))
                    i = i + 1
                    GoTo FormatOutput
                End If
            Else
                ' A character outside the source font keeps its code unchanged and is formatted
                ' with its own font below.
                glyph = code
            End If

            ' Every character that no rule handled through GoTo is appended here.
            TextBox1.AppendText(ChrW(glyph))
FormatOutput:
            ' All the glyphs appended for this character are selected so they share the
            ' formatting.
            TextBox1.SelectionStart = outStart
            ' For example, if the output is 12 long before the character and 14 after a two-glyph
            ' rule, SelectionStart is 12 and SelectionLength is 2.
            TextBox1.SelectionLength = Len(TextBox1.Text) - outStart
            If f1.Name = _sourceFontName Then

                ' These target fonts are always set bold, whatever the source style was.
                If _targetFontName = "Akhar" Or _targetFontName = "Janmejadr" Or _targetFontName = "DRChatrikWeb" Or _targetFontName = "Gul-P1-Bold" _
                    Or _targetFontName = "PUN-AdhunikB" Or _targetFontName = "Chatrik" Or _targetFontName = "Gul-P3Bold" Or _targetFontName = "Gul-P4Bold" Or _targetFontName = "Gul-P5Bold" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmeja2000WB" Or _targetFontName = "Gurbani-Lipi" Then
                    TextBox1.SelectionFont = New System.Drawing.Font(_targetFontName, f1.Size, FontStyle.Bold)
                ElseIf _targetFontName = "Gul-P1-BldItalic" Then
                    ' This target gets Bold plus Italic, whatever the source character's style
                    ' was.
                    TextBox1.SelectionFont = New System.Drawing.Font(_targetFontName, f1.Size, FontStyle.Bold Or FontStyle.Italic)
                Else
                    ' Other targets take the target font name but keep the source character's size
                    ' and style.
                    TextBox1.SelectionFont = New System.Drawing.Font(_targetFontName, f1.Size, f1.Style)
                End If
            Else
                ' A new Font is built from f1's name, size and style rather than assigning f1
                ' itself.
                TextBox1.SelectionFont = New System.Drawing.Font(f1.Name, f1.Size, f1.Style)
            End If
            TextBox1.SelectionColor = foreColour
            TextBox1.SelectionBackColor = backColour
            ' SelectionAlignment acts on the whole paragraph that holds the selection. Each
            ' character reapplies it, so the last character converted in a paragraph decides its
            ' alignment.
            TextBox1.SelectionAlignment = alignment
        Next
    End Sub

End Class

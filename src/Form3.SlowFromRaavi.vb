Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Public Sub ravvitoakhar1()
        TextBox1.Font = New System.Drawing.Font("asees", 10, FontStyle.Regular)
        TextBox1.Visible = True
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
            TextBox2.LanguageOption = RichTextBoxLanguageOptions.AutoFontSizeAdjust
            Exit Sub
        End If

        TextBox1.Font = New System.Drawing.Font("Raavi", 14, FontStyle.Regular)
        TextBox1.LanguageOption = RichTextBoxLanguageOptions.AutoFontSizeAdjust

        Dim ch, a1, d1, g1 As Char
        Dim halant, a, d, g, k, k3, k4, k5, b1 As Integer
        Dim a3 As String
        Dim al As TabAlignment
        Dim f1 As Font
        Dim col As Color
        Dim col2 As Color
        f1 = New System.Drawing.Font("asees", 10, FontStyle.Regular)
        ' This padding goes on a local copy only, so the source box is left unchanged.
        a3 = TextBox2.Text & "   "
        Dim ku1 As Integer = Len(a3)


        TextBox1.Clear()

        ' The three padding spaces let the lookahead read up to i + 3 without running past the
        ' text; the loop stops before reaching them.
        For i As Integer = 0 To ku1 - 4
            ' The output length before this character's glyphs are appended.
            Dim ku0 As Integer = Len(TextBox1.Text)
            TextBox2.SelectionStart = i
            TextBox2.SelectionLength = 1
            f1 = TextBox2.SelectionFont
            col = TextBox2.SelectionColor
            col2 = TextBox2.SelectionBackColor
            al = TextBox2.SelectionAlignment
            ch = a3(i)
            halant = AscW(ch)
            ' Only characters in the source font are converted. Any other character is copied
            ' unchanged with its own font.
            If f1.Name = _sourceFontName Then

                ' Each code point is looked up in ModifierMap row 1, and the result indexes the
                ' target font's row of ShapeMap.
                b1 = FontTables.ModifierMap(1, halant)
                k3 = FontTables.ShapeMap(_targetFontIndex, b1)
                ' The next three characters are mapped while the third of them lies within the
                ' padded text, so the last character of the text gets its own look-ahead too.
                If i < ku1 - 3 Then
                    a1 = a3(i + 1)

                    a = AscW(a1)
                    b1 = FontTables.ModifierMap(1, a)
                    k4 = FontTables.ShapeMap(_targetFontIndex, b1)


                    d1 = a3(i + 2)

                    d = AscW(d1)
                    b1 = FontTables.ModifierMap(1, d)
                    k5 = FontTables.ShapeMap(_targetFontIndex, b1)


                    g1 = a3(i + 3)

                    g = AscW(g1)
                    b1 = FontTables.ModifierMap(1, g)
                    k = FontTables.ShapeMap(_targetFontIndex, b1)
                End If



                '  ekhar
                If halant = 2616 And a = 2620 Then
                    ' A letter followed by 2620 (U+0A3C, nukta) becomes one precomposed glyph.
                    ' Both characters are consumed, so i skips the nukta.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 200)))
                    i = i + 1
                    GoTo 3

                ElseIf halant = 2582 And a = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 201)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2583 And a = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 202)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2588 And a = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 203)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2603 And a = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 204)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2610 And a = 2620 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 220)))
                    i = i + 1
                    GoTo 3


                ElseIf halant = 2566 And a = 2562 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 69)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 162)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2622 And a = 2562 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 162)))
                    i = i + 1
                    GoTo 3

                ElseIf halant = 2566 Then
                    ' Independent vowels are written as a carrier glyph plus a sign glyph, so two
                    ' characters are appended for one input character.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 69)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 119)))
                    GoTo 3

                ElseIf halant = 2567 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 105)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 101)))
                    GoTo 3

                ElseIf halant = 2568 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 101)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 73)))
                    GoTo 3

                ElseIf halant = 2569 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 97)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 117)))
                    GoTo 3


                ElseIf halant = 2570 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 97)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 85)))
                    GoTo 3
                ElseIf halant = 2575 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 101)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 121)))
                    GoTo 3
                ElseIf halant = 2576 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 69)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 89)))
                    GoTo 3
                ElseIf halant = 2580 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 69)))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 79)))
                    GoTo 3

                ElseIf halant = 2637 And a = 2613 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 87)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2637 And a = 2591 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 8224)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2637 And a = 2596 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 339)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2637 And a = 2600 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 732)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2637 And a = 2607 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 206)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2637 And a = 2507 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 207)))
                    i = i + 1
                    GoTo 3

                ElseIf halant = 2637 And a = 2586 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 231)))
                    i = i + 1
                    GoTo 3


                ElseIf a = 2637 And d = 2608 And g = 2623 Then
                    TextBox1.AppendText(ChrW(k))
                    TextBox1.AppendText(ChrW(k3))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 82)))
                    i = i + 3
                    GoTo 3

                ElseIf a = 2637 And d = 2617 And g = 2623 Then
                    TextBox1.AppendText(ChrW(k))
                    TextBox1.AppendText(ChrW(k3))
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 72)))
                    i = i + 3
                    GoTo 3


                ElseIf halant = 2637 And a = 2608 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 82)))
                    i = i + 1
                    GoTo 3
                ElseIf halant = 2637 And a = 2617 Then
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 72)))
                    i = i + 1
                    GoTo 3


                ElseIf halant = 2600 And a = 2626 And d = 2672 Then
                    ' Three input characters collapse into one glyph, so i advances by 2.
                    TextBox1.AppendText(ChrW(FontTables.ShapeMap(_targetFontIndex, 402)))
                    i = i + 2
                    GoTo 3

                ElseIf a = 2623 Then
                    TextBox1.AppendText(ChrW(k4))
                    TextBox1.AppendText(ChrW(k3))
                    i = i + 1
                    GoTo 3
                End If
            Else
                k3 = halant
            End If

            TextBox1.AppendText(ChrW(k3))
3:
            Dim ku As Integer = Len(TextBox1.Text)

            ' All the glyphs appended for this character are selected so they share the
            ' formatting.
            TextBox1.SelectionStart = ku0
            TextBox1.SelectionLength = ku - ku0
            If f1.Name = _sourceFontName Then

                ' These target fonts are always set bold, whatever the source style was.
                If _targetFontName = "Akhar" Or _targetFontName = "Janmejadr" Or _targetFontName = "DRChatrikWeb" Or _targetFontName = "Gul-P1-Bold" _
                    Or _targetFontName = "PUN-AdhunikB" Or _targetFontName = "Chatrik" Or _targetFontName = "Gul-P3Bold" Or _targetFontName = "Gul-P4Bold" Or _targetFontName = "Gul-P5Bold" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmeja2000WB" Or _targetFontName = "Gurbani-Lipi" Then
                    TextBox1.SelectionFont = New System.Drawing.Font(_targetFontName, f1.Size, FontStyle.Bold)
                ElseIf _targetFontName = "Gul-P1-BldItalic" Then
                    TextBox1.SelectionFont = New System.Drawing.Font(_targetFontName, f1.Size, FontStyle.Bold Or FontStyle.Italic)
                Else
                    TextBox1.SelectionFont = New System.Drawing.Font(_targetFontName, f1.Size, f1.Style)
                End If
            Else
                TextBox1.SelectionFont = New System.Drawing.Font(f1.Name, f1.Size, f1.Style)
            End If
            TextBox1.SelectionColor = col
            TextBox1.SelectionBackColor = col2
            TextBox1.SelectionAlignment = al
        Next
    End Sub

End Class

' Converts the text in TextBox2 from the character layout of one font to another and writes the
' result into TextBox1, including to and from code points in the Unicode Gurmukhi block (U+0A00 to
' U+0A7F). The source list index is recorded whenever ToolStripComboBox2 changes. The target is
' read when the convert button is clicked, and the button then picks one of four routines by the
' indices 149 and 156, or falls back to a generic loop. Every routine reads the FontTables maps,
' so Form3_Load must fill them before any conversion runs. Disposing the form ends the whole
' application.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Dim _arrangement As Integer
    Private Sub ToolStripButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Both lists must have a selection before any state is read. _sourceFontIndex comes from
        ' the selection-changed handler, so an empty source list would leave it at -1.
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
        ElseIf ToolStripComboBox3.SelectedIndex = -1 Then
            MsgBox("Select Font in Which You Want To Convert")
            ToolStripComboBox3.Focus()
        Else
            Dim startTime As String
            ' TimeOfDay is a Date, and assigning it to a String formats it as time text in the
            ' current culture. The start and end times in the final message are therefore text to
            ' read, not a measured duration.
            startTime = TimeOfDay
            ' From here to the end of the handler, errors are suppressed. An error inside a
            ' conversion routine abandons that routine, and execution resumes after the call; the
            ' error is then shown in place of the times.
            On Error Resume Next
            ' This loop runs the bar from 1 to 100 at once, before any conversion starts, so the
            ' bar reads full for the whole conversion.
            ToolStripProgressBar1.Value = 0
            Dim m As Int32
            For m = 1 To 100 Step 1
                ToolStripProgressBar1.Value = m
            Next
            ' Form2's default instance is shown here and hidden after the dispatch. Because errors
            ' resume, the Hide still runs after a routine fails.
            Form2.Show()
            ' The target index and name are read at click time, while the source index was stored
            ' when its list changed.
            _targetFontIndex = ToolStripComboBox3.SelectedIndex
            _targetFontName = ToolStripComboBox3.Text
            _outputFontSize = 12
            ' These six font names are shown bold and all others regular. The size comes from
            ' _outputFontSize, which is 12.
            If _targetFontName = "Akhar" Or _targetFontName = "DRChatrikWeb" Or _targetFontName = "Gul-P1-Bold" Or _targetFontName = "PUN-AdhunikB" Or _targetFontName = "Chatrik" Or _targetFontName = "Gurbani-Lipi" Then
                TextBox1.Font = New Font(_targetFontName, _outputFontSize, FontStyle.Bold)
            Else
                Me.GetSafeStyleForFontFamily(TextBox1.SelectionFont.FontFamily, TextBox1.SelectionFont.Style)
                TextBox1.Font = New Font(_targetFontName, _outputFontSize, FontStyle.Regular)
            End If

            ' Any error raised so far is shown and then cleared. This way the check after the
            ' conversion reports only errors raised by the conversion itself.
            If Err.Number > 0 Then
                MsgBox(Err.Description)
                Err.Clear()
            End If
            ' The order of the tests decides ties. Source 149 with target 156 runs
            ' akhartoGurmukhi_IIGS, not akhartosatluj. Target 149 wins over source 149, so
            ' converting 149 to 149 runs akhartoravvi. Any pair without 149 or 156 takes the
            ' generic loop below.
            If _targetFontIndex = 156 And _sourceFontIndex = 149 Then
                akhartoGurmukhi_IIGS()
            ElseIf _targetFontIndex = 156 Then
                akhartosatluj()
            ElseIf _targetFontIndex = 149 Then
                akhartoravvi()
            ElseIf _sourceFontIndex = 149 Then
                ravvitoakhar()
            Else
                TextBox2.Visible = True
                If ToolStripComboBox2.SelectedIndex = -1 Then
                    MsgBox("Select Font Which You Want To Convert")
                    ToolStripComboBox2.Focus()
                ElseIf ToolStripComboBox3.SelectedIndex = -1 Then
                    MsgBox("Select Font in Which You Want To Convert")
                    ToolStripComboBox3.Focus()
                Else
                    Dim converted As String
                    converted = ""
                    Dim i As Integer
                    Dim akhar As Integer
                    Dim glyph As Integer
                    Dim code As Integer
                    ' Each character code goes through CharacterMap for the source font, and the
                    ' resulting table value goes through ShapeMap for the target font. With empty
                    ' input the loop does not run and TextBox1 is set to an empty string.
                    For i = 0 To Len(TextBox2.Text) - 1 Step 1
                        code = AscW(TextBox2.Text.Chars(i))
                        akhar = FontTables.CharacterMap(_sourceFontIndex, code)
                        ' Values 403 to 499 are composites. ContextualRules splits one into two
                        ' table values (index 0 and then index 1), and both are appended without a
                        ' zero check.
                        If akhar > 402 And akhar < 500 Then
                            glyph = FontTables.ContextualRules(_sourceFontIndex, akhar, 0)
                            glyph = FontTables.ShapeMap(_targetFontIndex, glyph)
                            converted = converted & ChrW(glyph)
                            glyph = FontTables.ContextualRules(_sourceFontIndex, akhar, 1)
                            glyph = FontTables.ShapeMap(_targetFontIndex, glyph)
                            converted = converted & ChrW(glyph)
                        Else
                            glyph = FontTables.ShapeMap(_targetFontIndex, akhar)
                            ' A zero from ShapeMap means the target has no shape for this value,
                            ' so the character is dropped.
                            If glyph <> 0 Then
                                converted = converted & ChrW(glyph)
                            End If
                        End If
                    Next
                    TextBox1.Text = converted

                    TextBox1.Visible = True
                End If
            End If
            Form2.Hide()
            Dim endTime As String
            endTime = TimeOfDay()
            ' Selecting all and setting a white SelectionBackColor gives the whole output a white
            ' background. The text stays selected afterwards.
            TextBox1.SelectAll()
            TextBox1.SelectionBackColor = Color.White
            ' Err here holds only errors raised after the clear above, including one that
            ' abandoned a conversion routine part way.
            If Err.Number > 0 Then
                MsgBox(Err.Description)
            Else
                MsgBox(" ਫੌਂਟ ਤਬਦੀਲ ਹੋ ਗਿਆ ਹੈ  " & vbNewLine & " Strat Time " & startTime & vbNewLine & " End Time  " & endTime)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Produces Unicode Gurmukhi code points from source-font text, one pass over TextBox2 with a
    ''' two-character lookahead. TextBox1 is set to Raavi at size 14, which replaces the size-12
    ''' font the click handler just set. Rules are tried in order and the first match wins. A rule
    ''' that uses lookahead characters raises i so the For loop steps past them.
    ''' </summary>
    Public Sub akhartoravvi()
        Dim x As Char
        Dim x1 As Char
        Dim x2 As Char
        Dim val As Integer
        Dim sat As Integer
        Dim sat1 As Integer
        Dim sat2 As Integer
        Dim k As Integer
        Dim n As Integer
        Dim x4 As Integer
        Dim sum As String
        Dim i As Integer
        TextBox1.Visible = True
        ' The click handler has already rejected an empty source list, so this branch is never
        ' taken when the method is called from there.
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
            TextBox2.LanguageOption = RichTextBoxLanguageOptions.AutoFontSizeAdjust
        Else
            TextBox1.Font = New Font("Raavi", 14, FontStyle.Regular)
            TextBox1.LanguageOption = RichTextBoxLanguageOptions.AutoFontSizeAdjust
            sum = ""
            ' The three padding spaces go on a local copy only, so the input box is left
            ' unchanged. They keep c.Chars(i + 1) and c.Chars(i + 2) inside the string. With input
            ' "ab", n = 5, and the loop runs i = 0 to 1, over the text alone.
            Dim c As String
            c = TextBox2.Text & "   "
            n = Len(c)
            For i = 0 To n - 4 Step 1
                x = c.Chars(i)
                val = AscW(x)
                sat = FontTables.CharacterMap(_sourceFontIndex, val)
                ' For composite values 403 to 454, ContextualRules gives two table values, sat1
                ' and sat2. The pairs (97,117), (101,121) and (69,89) set k and jump to skipk,
                ' giving the same code points as the two-character rules further down. Other
                ' listed pairs append fixed sequences. The remaining pairs append ModifierMap(0,
                ' sat1) and then ModifierMap(0, sat2), except that sat2 = 82 gives &HA4D &HA30
                ' instead.
                If sat > 402 And sat < 455 Then
                    sat1 = FontTables.ContextualRules(_sourceFontIndex, sat, 0)
                    k = FontTables.ModifierMap(0, sat1)
                    sat2 = FontTables.ContextualRules(_sourceFontIndex, sat, 1)
                    If sat1 = 97 And sat2 = 117 Then
                        k = &HA09
                        GoTo skipk
                    ElseIf (sat1 = 101 And sat2 = 121) Then
                        k = &HA0F
                        GoTo skipk
                    ElseIf (sat1 = 69 And sat2 = 89) Then
                        k = &HA10
                        GoTo skipk
                    ElseIf (sat1 = 72 And sat2 = 111) Then
                        sum = sum + "" + ChrW(&HA4D) + ChrW(&HA39) + ChrW(&HA4B)
                        GoTo skipall
                    ElseIf (sat1 = 82 And sat2 = &HC0) Then
                        sum = sum + "" + ChrW(&HA4D) + ChrW(&HA30) + ChrW(&HA70)
                        GoTo skipall
                    ElseIf (sat1 = &HC0 And sat2 = 117) Then
                        sum = sum + "" + ChrW(&HA41) + ChrW(&HA70)
                        GoTo skipall
                    ElseIf (sat1 = &HC0 And sat2 = 85) Then
                        sum = sum + "" + ChrW(&HA42) + ChrW(&HA70)
                        GoTo skipall
                    ElseIf (sat1 = 83 And sat2 = 117) Then
                        sum = sum + "" + ChrW(&HA41) + ChrW(&HA71)
                        GoTo skipall
                    ElseIf (sat1 = 121 And sat2 = 72) Then
                        sum = sum + "" + ChrW(&HA4D) + ChrW(&HA39) + ChrW(&HA47)
                        GoTo skipall
                    ElseIf (sat1 = 72 And sat2 = 89) Then
                        sum = sum + "" + ChrW(&HA4D) + ChrW(&HA39) + ChrW(&HA48)
                        GoTo skipall
                    ElseIf (sat1 = 121 And sat2 = 205) Then
                        sum = sum + "" + ChrW(&HA4D) + ChrW(&HA35) + ChrW(&HA47)
                        GoTo skipall
                    ElseIf (sat1 = 89 And sat2 = 205) Then
                        sum = sum + "" + ChrW(&HA4D) + ChrW(&HA35) + ChrW(&HA48)
                        GoTo skipall
                    ElseIf (sat1 = 110 And sat2 = 162) Then
                        sum = sum + "" + ChrW(&HA28) + ChrW(&HA3E) + ChrW(&HA02)
                        GoTo skipall
                    Else
                        ' Unlike skipk, this path appends k even when ModifierMap returns 0. It
                        ' also overwrites sat1 and sat2, which the lookahead refills for the next
                        ' character.
                        sum = sum & ChrW(k)
                        If sat2 = 82 Then
                            sum = sum & ChrW(&HA4D) + ChrW(&HA30)
                            GoTo skipall
                        End If
                        k = FontTables.ModifierMap(0, sat2)
                        sum = sum & ChrW(k)
                        GoTo skipall
                    End If
                End If
                ' Lookahead happens while i < n - 3, which holds for every character of the text.
                If (i < n - 3) Then
                    ' sat1 and sat2 now hold the CharacterMap values of the next two characters.
                    ' For the last text characters these are padding spaces.
                    x1 = c.Chars(i + 1)
                    val = AscW(x1)
                    sat1 = FontTables.CharacterMap(_sourceFontIndex, val)


                    x2 = c.Chars(i + 2)
                    val = AscW(x2)
                    sat2 = FontTables.CharacterMap(_sourceFontIndex, val)
                End If
                If sat = 162 Then
                    sum = sum & ChrW(&HA3E) & ChrW(&HA02)
                    GoTo skipall
                End If
                ' This rule consumes three characters and gives the same output as the single
                ' value 402 below. For example, 110, 77, 85 becomes &HA28 &HA42 &HA70 and i rises
                ' by 2.
                If sat = 110 And sat1 = 77 And sat2 = 85 Then
                    sum = sum & ChrW(&HA28) & ChrW(&HA42) & ChrW(&HA70)
                    i = i + 2
                    GoTo skipall
                End If
                ' Each pair rule consumes one lookahead character. For example, sat 69 followed by
                ' sat1 119 gives &HA06, and i rises by one, so the 119 is not converted again.
                If sat = 69 And sat1 = 119 Then
                    sum = sum & ChrW(&HA06)
                    i = i + 1
                    GoTo skipall
                End If
                If sat = 69 And sat1 = 162 Then
                    sum = sum & ChrW(&HA06) & ChrW(&HA02)
                    i = i + 1
                    GoTo skipall
                End If
                If sat = 105 And sat1 = 101 Then
                    sum = sum & ChrW(&HA07)
                    i = i + 1
                    GoTo skipall
                End If
                If sat = 101 And sat1 = 73 Then
                    sum = sum & ChrW(&HA08)
                    i = i + 1
                    GoTo skipall
                End If
                If sat = 97 And sat1 = 117 Then
                    sum = sum & ChrW(&HA09)
                    i = i + 1
                    GoTo skipall
                End If
                If sat = 97 And sat1 = 85 Then
                    sum = sum & ChrW(&HA0A)
                    i = i + 1
                    GoTo skipall
                End If
                If sat = 101 And sat1 = 121 Then
                    sum = sum & ChrW(&HA0F)
                    i = i + 1
                    GoTo skipall
                End If
                If sat = 69 And sat1 = 89 Then
                    sum = sum & ChrW(&HA10)
                    i = i + 1
                    GoTo skipall
                End If
                If sat = 69 And sat1 = 79 Then
                    sum = sum & ChrW(&HA14)
                    i = i + 1
                    GoTo skipall
                End If
                ' These single values each become &HA4D followed by one code point and consume no
                ' lookahead. Both 206 and 207 give &HA4D &HA2F.
                If sat = 87 Or sat = 205 Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA35)
                    GoTo skipall
                End If
                If sat = &H2020 Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA1F)
                    GoTo skipall
                End If
                If sat = &H153 Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA24)
                    GoTo skipall
                End If
                If sat = &H2DC Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA28)
                    GoTo skipall
                End If
                If sat = 206 Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA2F)
                    GoTo skipall
                End If
                If sat = &HE7 Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA1A)
                    GoTo skipall
                End If
                If sat = 207 Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA2F)
                    GoTo skipall
                End If
                If sat = &HAE Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA30)
                    GoTo skipall
                End If
                If sat = 402 Then
                    sum = sum & ChrW(&HA28) & ChrW(&HA42) & ChrW(&HA70)
                    GoTo skipall
                End If
                If sat = 83 And sat1 = 117 Then
                    sum = sum & ChrW(&HA41) & ChrW(&HA71)
                    i = i + 1
                    GoTo skipall
                End If

                If sat = 77 And sat1 = 82 Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA30) & ChrW(&HA70)
                    i = i + 1
                    GoTo skipall
                End If

                ' A doubled 77 before 85 gives the same two code points as a single 77, and all
                ' three characters are consumed.
                If sat = 77 And sat1 = 77 And sat2 = 85 Then
                    sum = sum & ChrW(&HA42) & ChrW(&HA70)
                    i = i + 2
                    GoTo skipall
                End If
                If sat = 77 And sat1 = 85 Then
                    sum = sum & ChrW(&HA42) & ChrW(&HA70)
                    i = i + 1
                    GoTo skipall
                End If
                If sat = 72 Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA39)
                    GoTo skipall
                End If
                If sat = 82 Then
                    sum = sum & ChrW(&HA4D) & ChrW(&HA30)
                    GoTo skipall
                End If
                ' This rule reorders three characters. Input 105, X, 82 becomes ModifierMap(0, X),
                ' &HA4D, &HA30, &HA3F, so the 105 comes out last as &HA3F. The rule below does the
                ' same with 72 and &HA39.
                If (sat = 105) And (sat2 = 82) Then
                    k = FontTables.ModifierMap(0, sat1)
                    sum = sum & ChrW(k) & ChrW(&HA4D) & ChrW(&HA30) & ChrW(&HA3F)
                    i = i + 2
                    GoTo skipall
                End If
                If (sat = 105) And (sat2 = 72) Then
                    k = FontTables.ModifierMap(0, sat1)
                    sum = sum & ChrW(k) & ChrW(&HA4D) & ChrW(&HA39) & ChrW(&HA3F)
                    i = i + 2
                    GoTo skipall
                End If
                ' This is the default path. When ModifierMap gives &HA3F, the next character is
                ' mapped and written first, and skipk then writes &HA3F after it, so the two swap
                ' places and i rises by one. That next character skips the rules above and is
                ' appended even if its map is 0.
                k = FontTables.ModifierMap(0, sat)
                If (k = &HA3F) Then

                    i = i + 1
                    x = c.Chars(i)
                    val = AscW(x)
                    sat = FontTables.CharacterMap(_sourceFontIndex, val)
                    x4 = FontTables.ModifierMap(0, sat)
                    sum = sum & ChrW(x4)

                End If
skipk:
                ' In the default path, a zero from ModifierMap drops the character.
                If k <> 0 Then
                    sum = sum & ChrW(k)
                End If
skipall:
            Next
            ' The result replaces TextBox1's text as a whole.
            TextBox1.Text = sum
        End If
    End Sub
    ''' <summary>
    ''' Converts Unicode Gurmukhi text (the decimal values 2562 to 2672 tested here lie in that
    ''' block) into target-font characters. Each code goes through ModifierMap row 1 to a table
    ''' value and then through ShapeMap for the target. The fixed values passed to ShapeMap are the
    ''' same ones akhartoravvi tests, so the rules mirror each other. For example, 2622 then 2562
    ''' (&amp;HA3E &amp;HA02) becomes ShapeMap(162), and akhartoravvi expands 162 back into
    ''' &amp;HA3E &amp;HA02.
    ''' </summary>
    Public Sub ravvitoakhar()

        Dim val As Integer
        Dim val1 As Integer
        Dim val2 As Integer
        Dim val3 As Integer
        Dim glyph1 As Integer
        Dim glyph2 As Integer
        Dim glyph3 As Integer
        Dim akhar1 As Integer
        Dim akhar2 As Integer
        Dim akhar3 As Integer
        Dim akhar As Integer
        Dim glyph As Integer
        Dim n As Integer
        Dim i As Integer
        TextBox1.Visible = True
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
            TextBox2.LanguageOption = RichTextBoxLanguageOptions.AutoFontSizeAdjust
        ElseIf ToolStripComboBox3.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox3.Focus()
            TextBox1.LanguageOption = RichTextBoxLanguageOptions.AutoFontSizeAdjust
        Else
            ' The four padding spaces go on a local copy only, so the input box is left unchanged.
            ' They keep at least four characters available for the lookahead to read, and the
            ' loop stops before them.
            Dim rm As String
            rm = ""
            Dim c As String
            c = TextBox2.Text & "    "
            n = Len(c)
            For i = 0 To n - 5 Step 1
                ' glyph is computed before the rules because the three-character rules and the
                ' &HA3F swap write it after other shapes, not first.
                val = AscW(c.Chars(i))
                akhar = FontTables.ModifierMap(1, val)
                glyph = FontTables.ShapeMap(_targetFontIndex, akhar)
                ' Lookahead happens while i < n - 4, which holds for every character of the text.
                If (i < (n - 4)) Then
                    val1 = AscW(c.Chars(i + 1))
                    akhar1 = FontTables.ModifierMap(1, val1)
                    glyph1 = FontTables.ShapeMap(_targetFontIndex, akhar1)

                    val2 = AscW(c.Chars(i + 2))
                    akhar2 = FontTables.ModifierMap(1, val2)
                    glyph2 = FontTables.ShapeMap(_targetFontIndex, akhar2)

                    val3 = AscW(c.Chars(i + 3))
                    akhar3 = FontTables.ModifierMap(1, val3)
                    glyph3 = FontTables.ShapeMap(_targetFontIndex, akhar3)
                End If
                ' Rules are tried in order and the first match wins. Fixed-value rules append the
                ' ShapeMap result without a zero check.
                If val = 2622 And val1 = 2562 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 162))
                    i = i + 1
                    GoTo skipall
                End If
                ' This is checked before the lone 2566 rule, so a following 2562 gives
                ' ShapeMap(162) instead of ShapeMap(119) and is consumed.
                If val = 2566 And val1 = 2562 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 69)) & ChrW(FontTables.ShapeMap(_targetFontIndex, 162))
                    i = i + 1
                    GoTo skipall
                End If
                ' Each of the single code points 2566 to 2580 splits into two target shapes, and
                ' no lookahead is consumed. 2566 is &HA06, which akhartoravvi builds from the pair
                ' 69 and 119.
                If val = 2566 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 69)) & ChrW(FontTables.ShapeMap(_targetFontIndex, 119))
                    GoTo skipall
                End If
                If val = 2567 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 105)) & ChrW(FontTables.ShapeMap(_targetFontIndex, 101))
                    GoTo skipall
                End If
                If val = 2568 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 101)) & ChrW(FontTables.ShapeMap(_targetFontIndex, 73))
                    GoTo skipall
                End If
                If val = 2569 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 97)) & ChrW(FontTables.ShapeMap(_targetFontIndex, 117))
                    GoTo skipall
                End If
                If val = 2570 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 97)) & ChrW(FontTables.ShapeMap(_targetFontIndex, 85))
                    GoTo skipall
                End If
                If val = 2575 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 101)) & ChrW(FontTables.ShapeMap(_targetFontIndex, 121))
                    GoTo skipall
                End If
                If val = 2576 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 69)) & ChrW(FontTables.ShapeMap(_targetFontIndex, 89))
                    GoTo skipall
                End If
                If val = 2580 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 69)) & ChrW(FontTables.ShapeMap(_targetFontIndex, 79))
                    GoTo skipall
                End If
                ' &HA4D followed by one of these code points becomes a single joined shape. These
                ' rules reverse akhartoravvi's single-value rules. For example, 2637 2591 (&HA4D
                ' &HA1F) becomes ShapeMap(8224), and akhartoravvi turns 8224 (&H2020) back into
                ' &HA4D &HA1F.
                If val = 2637 And val1 = 2613 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 87))
                    i = i + 1
                    GoTo skipall
                End If
                If val = 2637 And val1 = 2591 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 8224))
                    i = i + 1
                    GoTo skipall
                End If
                If val = 2637 And val1 = 2596 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 339))
                    i = i + 1
                    GoTo skipall
                End If
                If val = 2637 And val1 = 2600 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 732))
                    i = i + 1
                    GoTo skipall
                End If
                If val = 2637 And val1 = 2607 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 206))
                    i = i + 1
                    GoTo skipall
                End If
                If val = 2637 And val1 = 2507 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 207))
                    i = i + 1
                    GoTo skipall
                End If
                If val = 2637 And val1 = 2586 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 231))
                    i = i + 1
                    GoTo skipall
                End If
                ' 2637 is &HA4D and 2623 is &HA3F. A consonant, &HA4D, a consonant and &HA3F come
                ' out as the &HA3F shape first, then the base consonant, then the joined form.
                ' This has to run before the two-character 2637 rules below, which would
                ' otherwise leave the &HA3F shape after the cluster.
                If val1 = 2637 And val2 = 2608 And val3 = 2623 Then
                    rm = rm & ChrW(glyph3) & ChrW(glyph) & ChrW(FontTables.ShapeMap(_targetFontIndex, 82))
                    i = i + 3
                    GoTo skipall
                End If
                If val1 = 2637 And val2 = 2617 And val3 = 2623 Then
                    rm = rm & ChrW(glyph3) & ChrW(glyph) & ChrW(FontTables.ShapeMap(_targetFontIndex, 72))
                    i = i + 3
                    GoTo skipall
                End If
                If val = 2637 And val1 = 2608 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 82))
                    i = i + 1
                    GoTo skipall
                End If
                If val = 2637 And val1 = 2617 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 72))
                    i = i + 1
                    GoTo skipall
                End If
                ' &HA28 &HA42 &HA70 becomes ShapeMap(402) and consumes three characters, which
                ' reverses akhartoravvi's 402 rule.
                If val = 2600 And val1 = 2626 And val2 = 2672 Then
                    rm = rm & ChrW(FontTables.ShapeMap(_targetFontIndex, 402))
                    i = i + 2
                    GoTo skipall
                End If
                ' When the next code is &HA3F, its shape is written before the current character's
                ' shape and both characters are consumed. This reverses akhartoravvi's &HA3F swap.
                If val1 = 2623 Then
                    rm = rm & ChrW(glyph1) & ChrW(glyph)
                    i = i + 1
                    GoTo skipall
                End If
                ' A zero shape drops the character.
                If glyph <> 0 Then
                    rm = rm & ChrW(glyph)
                End If
skipall:
            Next
            TextBox1.Text = rm
        End If
    End Sub

    ''' <summary>
    ''' Maps each character through CharacterMap for the source and ShapeMap for the target. A few
    ''' character pairs and triples are first replaced by single hard-coded characters in &amp;HF4
    ''' to &amp;HFF, which do not go through ShapeMap. The click handler calls this method only for
    ''' target 156. With On Error Resume Next, a failing statement is skipped and the loop carries
    ''' on, and a lookup that fails leaves its variable with the previous value.
    ''' </summary>
    Public Sub akhartosatluj()
        On Error Resume Next
        Dim x As Char
        Dim x1 As Char
        Dim x2 As Char
        Dim val As Integer
        Dim sat As Integer
        Dim sat1 As Integer
        Dim sat2 As Integer
        Dim rav As Integer
        Dim i As Integer
        Dim satlength As Integer
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
        Else
            ' The padding goes on a local copy only and keeps c.Chars(i + 2) in range. The loop
            ' stops before it, so every character of the text gets its lookahead.
            Dim sum As String
            sum = ""
            Dim c As String
            c = TextBox2.Text & "   "
            satlength = Len(c)
            For i = 0 To satlength - 4 Step 1
                x = c.Chars(i)
                val = AscW(x)
                sat = FontTables.CharacterMap(_sourceFontIndex, val)
                rav = FontTables.ShapeMap(_targetFontIndex, sat)
                ' This guard is always true inside the loop, since i never exceeds satlength - 4.
                If i < (satlength - 2) Then
                    x1 = c.Chars(i + 1)
                    val = AscW(x1)
                    sat1 = FontTables.CharacterMap(_sourceFontIndex, val)

                    x2 = c.Chars(i + 2)
                    val = AscW(x2)
                    sat2 = FontTables.CharacterMap(_sourceFontIndex, val)

                End If

                ' Each rule here matches a value followed by 76 and consumes both characters.
                If (sat = 115) And sat1 = 76 Then
                    sum = sum & ChrW(&HF4)
                    i = i + 1
                    GoTo skipall
                End If

                If (sat = 75) And (sat1 = 76) Then
                    sum = sum & ChrW(&HF5)
                    i = i + 1
                    GoTo skipall
                End If
                If (sat = 103) And (sat1 = 76) Then
                    sum = sum & ChrW(&HF6)
                    i = i + 1
                    GoTo skipall
                End If
                If (sat = 106) And (sat1 = 76) Then
                    sum = sum & ChrW(&HF7)
                    i = i + 1
                    GoTo skipall
                End If
                If (sat = 80) And (sat1 = 76) Then
                    sum = sum & ChrW(&HF8)
                    i = i + 1
                    GoTo skipall
                End If
                If (sat = 108) And (sat1 = 76) Then
                    sum = sum & ChrW(&HFF)
                    i = i + 1
                    GoTo skipall
                End If
                ' 110 with 77 and 85 in either order gives the same &HF9 and consumes all three.
                ' For example, 110, 85, 77 also gives &HF9 with i rising by 2.
                If (sat = 110) And sat1 = 77 And sat2 = 85 Then
                    sum = sum & ChrW(&HF9)
                    i = i + 2
                    GoTo skipall
                End If
                If (sat = 110) And sat1 = 85 And sat2 = 77 Then
                    sum = sum & ChrW(&HF9)
                    i = i + 2
                    GoTo skipall
                End If

                ' A zero shape drops the character.
                If rav <> 0 Then
                    sum = sum & ChrW(rav)
                End If
skipall:
            Next
            TextBox1.Text = sum
            TextBox1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs the same loop as akhartosatluj with different hard-coded outputs. Pairs ending in 76
    ''' become single characters, and some single values expand: 402 to three characters, &amp;H2026
    ''' to three copies of &amp;HA5, 162 to two, and both &amp;HC3 and &amp;HC5 to &amp;H31
    ''' &amp;H58. There is no local error handler, so an error ends this routine, the click handler
    ''' resumes after the call, and TextBox1 keeps its earlier text.
    ''' </summary>
    Public Sub akhartoGurmukhi_IIGS()
        Dim x As Char
        Dim x1 As Char
        Dim x2 As Char
        Dim val As Integer
        Dim sat As Integer
        Dim sat1 As Integer
        Dim sat2 As Integer
        Dim rav As Integer
        Dim i As Integer
        Dim satlength As Integer
        ' This makes the input box visible. TextBox1 becomes visible only after its text is set at
        ' the end.
        TextBox2.Visible = True
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
        Else
            ' This is the same padding as in akhartosatluj, also on a local copy only.
            Dim sum As String
            sum = ""
            Dim c As String
            c = TextBox2.Text & "   "
            satlength = Len(c)
            For i = 0 To satlength - 4 Step 1
                x = c.Chars(i)
                val = AscW(x)
                sat = FontTables.CharacterMap(_sourceFontIndex, val)
                rav = FontTables.ShapeMap(_targetFontIndex, sat)
                If i < (satlength - 2) Then
                    x1 = c.Chars(i + 1)
                    val = AscW(x1)
                    sat1 = FontTables.CharacterMap(_sourceFontIndex, val)

                    x2 = c.Chars(i + 2)
                    val = AscW(x2)
                    sat2 = FontTables.CharacterMap(_sourceFontIndex, val)

                End If

                If (sat = 115) And sat1 = 76 Then
                    sum = sum & ChrW(83)
                    i = i + 1
                    GoTo skipall
                End If

                If (sat = 75) And (sat1 = 76) Then
                    sum = sum & ChrW(89)
                    i = i + 1
                    GoTo skipall
                End If
                If (sat = 103) And (sat1 = 76) Then
                    sum = sum & ChrW(113)
                    i = i + 1
                    GoTo skipall
                End If
                If (sat = 106) And (sat1 = 76) Then
                    sum = sum & ChrW(81)
                    i = i + 1
                    GoTo skipall
                End If
                If (sat = 80) And (sat1 = 76) Then
                    sum = sum & ChrW(69)
                    i = i + 1
                    GoTo skipall
                End If

                ' The single-value rules look at sat alone and consume no lookahead.
                If (sat = 402) Then
                    sum = sum & ChrW(110) & ChrW(&H3B) & ChrW(85)
                    GoTo skipall
                End If
                If (sat = &H2026) Then
                    sum = sum & ChrW(&HA5) & ChrW(&HA5) & ChrW(&HA5)
                    GoTo skipall
                End If
                If (sat = 162) Then
                    sum = sum & ChrW(&H61) & ChrW(&H3A)
                    GoTo skipall
                End If
                If (sat = &HC3) Then
                    sum = sum & ChrW(&H31) & ChrW(&H58)
                    GoTo skipall
                End If
                If (sat = &HC5) Then
                    sum = sum & ChrW(&H31) & ChrW(&H58)
                    GoTo skipall
                End If

                ' A zero shape drops the character.
                If rav <> 0 Then
                    sum = sum & ChrW(rav)
                End If
skipall:
            Next
            TextBox1.Text = sum
            TextBox1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' End stops the whole application at once, not just this form. This sub has no Handles clause.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    ''' <summary>
    ''' Disposing this form runs End, which ends the application, so other forms such as Form2 close
    ''' with it.
    ''' </summary>
    Private Sub Form3_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        End
    End Sub
    ''' <summary>
    ''' Both FontTables fills must run before any conversion, because every routine reads
    ''' CharacterMap, ContextualRules, ShapeMap or ModifierMap.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FontTables.FillCodeMaps()
        FontTables.FillContextualRules()
        _arrangement = 0
        ' The layout is computed once from the form size at load, with the two boxes side by side.
        ' For a width of 830, each box is 400 wide, TextBox2 starts at 5 and TextBox1 at 410. The
        ' Double result is rounded half to even, so a width of 831 also gives 400. For a height of
        ' 600, each box is 485 tall.
        TextBox2.Width = (Me.Width - 30) / 2
        TextBox2.Height = Me.Height - 95 - 20
        TextBox2.Left = 5
        TextBox2.Top = 70

        TextBox1.Width = (Me.Width - 30) / 2
        TextBox1.Height = Me.Height - 95 - 20
        TextBox1.Left = ((Me.Width - 30) / 2) + 10
        TextBox1.Top = 70
    End Sub

    ''' <summary>
    ''' This is set to 12 by the click handler before TextBox1's font is built. akhartoravvi then
    ''' replaces that font with size 14.
    ''' </summary>
    Dim _outputFontSize As Integer
    ''' <summary>
    ''' The source index and name are stored on every change of the list, and a cleared list stores
    ''' -1. The click handler reads the target list directly instead.
    ''' </summary>
    Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
        _sourceFontIndex = ToolStripComboBox2.SelectedIndex
        _sourceFontName = ToolStripComboBox2.Text
    End Sub
End Class

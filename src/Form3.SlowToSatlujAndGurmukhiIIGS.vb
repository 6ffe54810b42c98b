' Converts rich text from TextBox2 into TextBox1 one character at a time. Characters written in
' the chosen source font are re-encoded for the chosen target font, and each character's size,
' colours and alignment are carried over. Both methods read the source and target font names and
' indexes held in form fields. Each looks characters up in FontTables (CharacterMap, then
' ShapeMap, with ContextualRules for codes 403 to 454) and collapses certain pairs and triples of
' codes into a single output character. They differ in the literal characters written for those
' combinations and in how they select the newly appended output for formatting. Both need
' ToolStripComboBox2 and ToolStripComboBox3 to have a selection before anything in TextBox1 is
' touched.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region "Sub for Unicode to Akhar"
    ''' <summary>
    ''' Replaces the contents of TextBox1 with the converted text; TextBox2 supplies both the
    ''' characters and, through its selection properties, the formatting of each one.
    ''' </summary>
    Sub akhartosatluj1()
        ' Sets only the box's base font; each character that reaches FormatOutput gets its own
        ' SelectionFont afterwards.
        TextBox1.Font = New Font("asees", 10, FontStyle.Regular)

        Dim ExtraLength As Integer = 0
        Dim counter As Integer
        Dim BackColour As Color
        Dim f As Font
        Dim AkharCode, NextAkharCode, NextNextAkharCode As Integer
        Dim GlyphCode As Integer
        Dim CharCode, NextCode, NextNextCode As Integer
        Dim TextLength As Integer
        Dim SourceText As String
        Dim ForeColour As Color
        Dim TextAlignment As Integer

        ' Both combo boxes need a selection. Otherwise nothing is converted.
        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
            Exit Sub
        ElseIf ToolStripComboBox3.SelectedIndex = -1 Then
            MsgBox("Select Font in Which You Want To Convert")
            ToolStripComboBox3.Focus()
            Exit Sub
        End If

        ForeColour = Nothing

        BackColour = Nothing
        f = New Font("asees", 10, FontStyle.Regular)

        TextBox1.Clear()

        ' Three spaces are appended to a copy of the text so that the look-ahead at counter + 1
        ' and counter + 2 stays inside the string. TextBox2 is left unchanged.
        SourceText = TextBox2.Text & "   "
        ' With an empty TextBox2 the padded length is 3, so the loop below runs no times and
        ' TextBox1 stays cleared.
        TextLength = Len(SourceText)

        ' The loop stops at TextLength - 4. For "ab" the padded length is 5, so counter runs from
        ' 0 to 1, and the padding is used only for look-ahead.
        For counter = 0 To TextLength - 4

            ' Selecting one character in TextBox2 is how its own font, colours and alignment are
            ' read. The indexes match SourceText because the padding is only at the end. As a side
            ' effect, TextBox2's selection moves along with the loop.
            TextBox2.SelectionStart = counter
            TextBox2.SelectionLength = 1
            f = TextBox2.SelectionFont
            ForeColour = TextBox2.SelectionColor
            BackColour = TextBox2.SelectionBackColor
            TextAlignment = TextBox2.SelectionAlignment
            CharCode = AscW(SourceText.Chars(counter))

            ' When the source font is any GurmukhiLys name, every character is mapped whatever its
            ' own font is. Otherwise only characters in the source font are mapped, and the rest
            ' are copied unchanged.
            If f.Name = _sourceFontName Or _sourceFontName = "GurmukhiLys-010" Or _sourceFontName = "GurmukhiLys-010Condensed" Or _sourceFontName = "GurmukhiLys-010Italic" Or _sourceFontName = "GurmukhiLys-010Thin" Or _sourceFontName = "GurmukhiLys-010Wide" _
Or _sourceFontName = "GurmukhiLys-020" Or _sourceFontName = "GurmukhiLys-020BoldItaic" Or _sourceFontName = "GurmukhiLys-020Condensed" Or _sourceFontName = "GurmukhiLys-020Thin" Or _sourceFontName = "GurmukhiLys-020Wide" _
Or _sourceFontName = "GurmukhiLys-030" Or _sourceFontName = "GurmukhiLys-030Condensed" Or _sourceFontName = "GurmukhiLys-030Thin" Or _sourceFontName = "GurmukhiLys-030Wide" _
Or _sourceFontName = "GurmukhiLys-040" Or _sourceFontName = "GurmukhiLys-040Condensed" Or _sourceFontName = "GurmukhiLys-040Wide" Then
                ' The character code is mapped through the source font's row of CharacterMap, and
                ' the result, AkharCode, drives every later choice in this branch.
                AkharCode = FontTables.CharacterMap(_sourceFontIndex, CharCode)
                ' Codes 403 to 454 expand into two glyphs. For AkharCode 410, entries (410, 0) and
                ' (410, 1) of ContextualRules are each passed through the target font's ShapeMap
                ' and appended in that order.
                If AkharCode > 402 And AkharCode < 455 Then

                    GlyphCode = FontTables.ContextualRules(_sourceFontIndex, AkharCode, 0)
                    GlyphCode = FontTables.ShapeMap(_targetFontIndex, GlyphCode)
                    TextBox1.AppendText(ChrW(GlyphCode))

                    GlyphCode = FontTables.ContextualRules(_sourceFontIndex, AkharCode, 1)
                    GlyphCode = FontTables.ShapeMap(_targetFontIndex, GlyphCode)
                    TextBox1.AppendText(ChrW(GlyphCode))

                    ' ExtraLength = 1 widens the selection set below so that both appended
                    ' characters get the formatting.
                    ExtraLength = 1
                    ' The jump skips the single-glyph append at the end of the branch, so only the
                    ' two characters above are output for this source character.
                    GoTo FormatOutput
                End If
                ' Single-glyph case: this GlyphCode is appended after the combination checks
                ' below, unless one of them jumps to NextChar first.
                GlyphCode = FontTables.ShapeMap(_targetFontIndex, AkharCode)

                ' counter is never above TextLength - 4, so this test always holds and counter + 2
                ' is always a valid index.
                If counter < TextLength - 2 Then
                    NextCode = AscW(SourceText.Chars(counter + 1))
                    NextAkharCode = FontTables.CharacterMap(_sourceFontIndex, NextCode)
                    NextNextCode = AscW(SourceText.Chars(counter + 2))
                    NextNextAkharCode = FontTables.CharacterMap(_sourceFontIndex, NextNextCode)
                End If


                ' Pair rules: when AkharCode is 115, 75, 103, 106, 80 or 108 and the next
                ' character maps to 76, one literal character replaces both. Moving counter ahead
                ' by one, plus the loop's own step, skips the second source character: a pair at 3
                ' and 4 sets counter to 4, and Next moves on to 5. The jump to NextChar also skips
                ' the GlyphCode append and the formatting steps.
                If AkharCode = 115 And NextAkharCode = 76 Then
                    TextBox1.AppendText("ô")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 75 And NextAkharCode = 76 Then
                    TextBox1.AppendText("õ")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 103 And NextAkharCode = 76 Then
                    TextBox1.AppendText("ö")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 106 And NextAkharCode = 76 Then
                    TextBox1.AppendText("÷")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 80 And NextAkharCode = 76 Then
                    TextBox1.AppendText("ø")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 108 And NextAkharCode = 76 Then
                    TextBox1.AppendText("ÿ")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 110 And NextAkharCode = 77 And NextNextAkharCode = 85 Then
                    TextBox1.AppendText("ù")
                    counter = counter + 2
                    GoTo NextChar
                ElseIf AkharCode = 110 And NextAkharCode = 85 And NextNextAkharCode = 77 Then
                    TextBox1.AppendText("ù")
                    counter = counter + 2
                    GoTo NextChar

                End If

            Else
                ' Characters outside the source font keep their code unchanged.
                GlyphCode = CharCode
            End If
            TextBox1.AppendText(ChrW(GlyphCode))

FormatOutput:

            ' For example, with an output length of 10 and ExtraLength = 1, the selection starts at
            ' 8 with length 2, which covers the last character or the last two.
            TextBox1.SelectionStart = TextBox1.Text.Length - 1 - ExtraLength
            TextBox1.SelectionLength = 1 + ExtraLength
            ' ExtraLength is reset so that only the next two-character expansion widens the
            ' selection.
            ExtraLength = 0
            ' A character in the source font takes the target font at its own size: Bold for the
            ' listed targets, its own style for any other target. A character in any other font
            ' keeps its own font.
            If f.Name = _sourceFontName Then
                If _targetFontName = "Akhar" Or _targetFontName = "Janmejadr" Or _targetFontName = "DRChatrikWeb" Or _targetFontName = "Gul-P1-Bold" Or _targetFontName = "PUN-AdhunikB" Or _targetFontName = "Chatrik" Or _targetFontName = "Gul-P3Bold" Or _targetFontName = "Gul-P4Bold" Or _targetFontName = "Gul-P5Bold" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmeja2000WB" Or _targetFontName = "Gurbani-Lipi" Then
                    TextBox1.SelectionFont = New Font(_targetFontName, f.Size, FontStyle.Bold)
                Else : TextBox1.SelectionFont = New Font(_targetFontName, f.Size, f.Style)
                End If
            Else
                TextBox1.SelectionFont = New Font(f.Name, f.Size, f.Style)
            End If
            ' This runs after the block above, so when it matches it replaces the font set there:
            ' for a GurmukhiLys source, the listed targets are Bold and the others keep the style.
            If (_sourceFontName = "GurmukhiLys-010" Or _sourceFontName = "GurmukhiLys-010Condensed" Or _sourceFontName = "GurmukhiLys-010Italic" Or _sourceFontName = "GurmukhiLys-010Thin" Or _sourceFontName = "GurmukhiLys-010Wide" _
Or _sourceFontName = "GurmukhiLys-020" Or _sourceFontName = "GurmukhiLys-020BoldItaic" Or _sourceFontName = "GurmukhiLys-020Condensed" Or _sourceFontName = "GurmukhiLys-020Thin" Or _sourceFontName = "GurmukhiLys-020Wide" _
Or _sourceFontName = "GurmukhiLys-030" Or _sourceFontName = "GurmukhiLys-030Condensed" Or _sourceFontName = "GurmukhiLys-030Thin" Or _sourceFontName = "GurmukhiLys-030Wide" _
Or _sourceFontName = "GurmukhiLys-040" Or _sourceFontName = "GurmukhiLys-040Condensed" Or _sourceFontName = "GurmukhiLys-040Wide") And (_targetFontName = "Akhar" Or _targetFontName = "DRChatrikWeb" Or _targetFontName = "Gul-P1-Bold" Or _targetFontName = "PUN-AdhunikB" Or _targetFontName = "Chatrik" Or _targetFontName = "Gul-P3Bold" Or _targetFontName = "Gul-P4Bold" Or _targetFontName = "Gul-P5Bold" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmeja2000WB" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmejadr") Then
                TextBox1.SelectionFont = New Font(_targetFontName, f.Size, FontStyle.Bold)
            ElseIf _sourceFontName = "GurmukhiLys-010" Or _sourceFontName = "GurmukhiLys-010Condensed" Or _sourceFontName = "GurmukhiLys-010Italic" Or _sourceFontName = "GurmukhiLys-010Thin" Or _sourceFontName = "GurmukhiLys-010Wide" _
Or _sourceFontName = "GurmukhiLys-020" Or _sourceFontName = "GurmukhiLys-020BoldItaic" Or _sourceFontName = "GurmukhiLys-020Condensed" Or _sourceFontName = "GurmukhiLys-020Thin" Or _sourceFontName = "GurmukhiLys-020Wide" _
Or _sourceFontName = "GurmukhiLys-030" Or _sourceFontName = "GurmukhiLys-030Condensed" Or _sourceFontName = "GurmukhiLys-030Thin" Or _sourceFontName = "GurmukhiLys-030Wide" _
Or _sourceFontName = "GurmukhiLys-040" Or _sourceFontName = "GurmukhiLys-040Condensed" Or _sourceFontName = "GurmukhiLys-040Wide" Then
                TextBox1.SelectionFont = New Font(_targetFontName, f.Size, f.Style)
            End If

            ' Colours and alignment are copied from the source character whichever font branch
            ' ran.
            TextBox1.SelectionColor = ForeColour
            TextBox1.SelectionBackColor = BackColour
            TextBox1.SelectionAlignment = TextAlignment

NextChar:

        Next

    End Sub
#End Region

#Region "Sub for Unicode to Gurmukhi_II or GurmukhiLys-010,GurmukhiLys-020,GurmukhiLys-030,GurmukhiLys-040"
    ''' <summary>
    ''' Walks the text like akhartosatluj1, but writes different literals for the combined codes and
    ''' adds single-code expansions. It formats by remembering where this character's output starts
    ''' instead of counting the appended characters.
    ''' </summary>
    Sub akhartoGurmukhi_IIGS1()
        Dim counter As Integer
        Dim BackColour As Color
        Dim f As Font
        Dim AkharCode, NextAkharCode, NextNextAkharCode As Integer
        Dim GlyphCode As Integer
        Dim OutputChar As Integer
        Dim CharCode, NextCode, NextNextCode As Integer
        Dim TextLength As Integer
        Dim SourceText As String
        Dim ForeColour As Color
        Dim TextAlignment As Integer

        If ToolStripComboBox2.SelectedIndex = -1 Then
            MsgBox("Select Font Which You Want To Convert")
            ToolStripComboBox2.Focus()
            Exit Sub
        ElseIf ToolStripComboBox3.SelectedIndex = -1 Then
            MsgBox("Select Font in Which You Want To Convert")
            ToolStripComboBox3.Focus()
            Exit Sub
        End If
        ForeColour = Nothing

        BackColour = Nothing
        f = New Font("asees", 10, FontStyle.Regular)

        TextBox1.Clear()

        ' This is the same three-space padding used for look-ahead, on a copy of the text.
        SourceText = TextBox2.Text & "   "
        TextLength = Len(SourceText)

        For counter = 0 To TextLength - 4
            ' The output length before this character's output is appended.
            Dim OutputStart As Integer = TextBox1.Text.Length

            TextBox2.SelectionStart = counter
            TextBox2.SelectionLength = 1
            f = TextBox2.SelectionFont
            ForeColour = TextBox2.SelectionColor
            BackColour = TextBox2.SelectionBackColor
            TextAlignment = TextBox2.SelectionAlignment
            CharCode = AscW(SourceText.Chars(counter))

            If f.Name = _sourceFontName Or _sourceFontName = "GurmukhiLys-010" Or _sourceFontName = "GurmukhiLys-010Condensed" Or _sourceFontName = "GurmukhiLys-010Italic" Or _sourceFontName = "GurmukhiLys-010Thin" Or _sourceFontName = "GurmukhiLys-010Wide" _
Or _sourceFontName = "GurmukhiLys-020" Or _sourceFontName = "GurmukhiLys-020BoldItaic" Or _sourceFontName = "GurmukhiLys-020Condensed" Or _sourceFontName = "GurmukhiLys-020Thin" Or _sourceFontName = "GurmukhiLys-020Wide" _
Or _sourceFontName = "GurmukhiLys-030" Or _sourceFontName = "GurmukhiLys-030Condensed" Or _sourceFontName = "GurmukhiLys-030Thin" Or _sourceFontName = "GurmukhiLys-030Wide" _
Or _sourceFontName = "GurmukhiLys-040" Or _sourceFontName = "GurmukhiLys-040Condensed" Or _sourceFontName = "GurmukhiLys-040Wide" Then
                AkharCode = FontTables.CharacterMap(_sourceFontIndex, CharCode)
                ' The two-character expansion jumps to FormatOutput, so nothing more is appended
                ' for that character.
                If AkharCode > 402 And AkharCode < 455 Then

                    ' The two-glyph expansion works as in akhartosatluj1. Because OutputStart was
                    ' taken before these appends, FormatOutput selects both glyphs.
                    GlyphCode = FontTables.ContextualRules(_sourceFontIndex, AkharCode, 0)
                    GlyphCode = FontTables.ShapeMap(_targetFontIndex, GlyphCode)
                    TextBox1.AppendText(ChrW(GlyphCode))

                    GlyphCode = FontTables.ContextualRules(_sourceFontIndex, AkharCode, 1)
                    GlyphCode = FontTables.ShapeMap(_targetFontIndex, GlyphCode)
                    TextBox1.AppendText(ChrW(GlyphCode))
                    GoTo FormatOutput
                Else
                    ' OutputChar is set only here and in the copy branch below, so these are the
                    ' two sources of the final append.
                    OutputChar = FontTables.ShapeMap(_targetFontIndex, AkharCode)
                End If

                If counter < TextLength - 2 Then
                    NextCode = AscW(SourceText.Chars(counter + 1))
                    NextAkharCode = FontTables.CharacterMap(_sourceFontIndex, NextCode)
                    NextNextCode = AscW(SourceText.Chars(counter + 2))
                    NextNextAkharCode = FontTables.CharacterMap(_sourceFontIndex, NextNextCode)
                End If

                ' Five pairs (115, 75, 103, 106 or 80 followed by 76) each yield one literal
                ' character and skip the next source character, as in akhartosatluj1. Code 108 has
                ' no pair rule here.
                If AkharCode = 115 And NextAkharCode = 76 Then
                    TextBox1.AppendText("S")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 75 And NextAkharCode = 76 Then
                    TextBox1.AppendText("Y")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 103 And NextAkharCode = 76 Then
                    TextBox1.AppendText("q")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 106 And NextAkharCode = 76 Then
                    TextBox1.AppendText("Q")
                    counter = counter + 1
                    GoTo NextChar
                ElseIf AkharCode = 80 And NextAkharCode = 76 Then
                    TextBox1.AppendText("E")
                    counter = counter + 1
                    GoTo NextChar

                ElseIf AkharCode = 402 Then
                    TextBox1.AppendText("n")
                    TextBox1.AppendText(";")
                    TextBox1.AppendText("U")
                    GoTo NextChar

                ElseIf AkharCode = 8230 Then
                    TextBox1.AppendText("¥")
                    TextBox1.AppendText("¥")
                    TextBox1.AppendText("¥")
                    GoTo NextChar

                ElseIf AkharCode = 162 Then
                    TextBox1.AppendText("a")
                    TextBox1.AppendText(":")
                    GoTo NextChar

                ElseIf AkharCode = 195 Then
                    TextBox1.AppendText("1")
                    TextBox1.AppendText("X")
                    GoTo NextChar

                ElseIf AkharCode = 197 Then
                    TextBox1.AppendText("1")
                    TextBox1.AppendText("X")
                    GoTo NextChar

                End If

            Else
                OutputChar = CharCode
            End If
            ' Single-glyph output: the shaped target code for a source-font character, or the
            ' unchanged code for any other character.
            TextBox1.AppendText(ChrW(OutputChar))

FormatOutput:
            ' Everything appended for this character is selected.
            TextBox1.SelectionStart = OutputStart
            ' For a two-glyph expansion appended when the output length is 10, OutputStart is 10
            ' and the selection covers positions 10 and 11. A single glyph gives length 1.
            TextBox1.SelectionLength = TextBox1.Text.Length - OutputStart

            ' The font choice repeats akhartosatluj1. Source-font characters get the target font,
            ' Bold for the listed targets. Other characters keep their own font. The block after
            ' this one then overrides the choice for any GurmukhiLys source.
            If f.Name = _sourceFontName Then
                If _targetFontName = "Akhar" Or _targetFontName = "Janmejadr" Or _targetFontName = "DRChatrikWeb" Or _targetFontName = "Gul-P1-Bold" Or _targetFontName = "PUN-AdhunikB" Or _targetFontName = "Chatrik" Or _targetFontName = "Gul-P3Bold" Or _targetFontName = "Gul-P4Bold" Or _targetFontName = "Gul-P5Bold" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmeja2000WB" Or _targetFontName = "Gurbani-Lipi" Then
                    TextBox1.SelectionFont = New Font(_targetFontName, f.Size, FontStyle.Bold)
                Else : TextBox1.SelectionFont = New Font(_targetFontName, f.Size, f.Style)
                End If
            Else
                TextBox1.SelectionFont = New Font(f.Name, f.Size, f.Style)
            End If
            If (_sourceFontName = "GurmukhiLys-010" Or _sourceFontName = "GurmukhiLys-010Condensed" Or _sourceFontName = "GurmukhiLys-010Italic" Or _sourceFontName = "GurmukhiLys-010Thin" Or _sourceFontName = "GurmukhiLys-010Wide" _
Or _sourceFontName = "GurmukhiLys-020" Or _sourceFontName = "GurmukhiLys-020BoldItaic" Or _sourceFontName = "GurmukhiLys-020Condensed" Or _sourceFontName = "GurmukhiLys-020Thin" Or _sourceFontName = "GurmukhiLys-020Wide" _
Or _sourceFontName = "GurmukhiLys-030" Or _sourceFontName = "GurmukhiLys-030Condensed" Or _sourceFontName = "GurmukhiLys-030Thin" Or _sourceFontName = "GurmukhiLys-030Wide" _
Or _sourceFontName = "GurmukhiLys-040" Or _sourceFontName = "GurmukhiLys-040Condensed" Or _sourceFontName = "GurmukhiLys-040Wide") And (_targetFontName = "Akhar" Or _targetFontName = "DRChatrikWeb" Or _targetFontName = "Gul-P1-Bold" Or _targetFontName = "PUN-AdhunikB" Or _targetFontName = "Chatrik" Or _targetFontName = "Gul-P3Bold" Or _targetFontName = "Gul-P4Bold" Or _targetFontName = "Gul-P5Bold" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmeja2000WB" Or _targetFontName = "Gurbani-Lipi" Or _targetFontName = "Janmejadr") Then
                TextBox1.SelectionFont = New Font(_targetFontName, f.Size, FontStyle.Bold)
            ElseIf _sourceFontName = "GurmukhiLys-010" Or _sourceFontName = "GurmukhiLys-010Condensed" Or _sourceFontName = "GurmukhiLys-010Italic" Or _sourceFontName = "GurmukhiLys-010Thin" Or _sourceFontName = "GurmukhiLys-010Wide" _
Or _sourceFontName = "GurmukhiLys-020" Or _sourceFontName = "GurmukhiLys-020BoldItaic" Or _sourceFontName = "GurmukhiLys-020Condensed" Or _sourceFontName = "GurmukhiLys-020Thin" Or _sourceFontName = "GurmukhiLys-020Wide" _
Or _sourceFontName = "GurmukhiLys-030" Or _sourceFontName = "GurmukhiLys-030Condensed" Or _sourceFontName = "GurmukhiLys-030Thin" Or _sourceFontName = "GurmukhiLys-030Wide" _
Or _sourceFontName = "GurmukhiLys-040" Or _sourceFontName = "GurmukhiLys-040Condensed" Or _sourceFontName = "GurmukhiLys-040Wide" Then
                TextBox1.SelectionFont = New Font(_targetFontName, f.Size, f.Style)
            End If

            ' Colours and alignment come from the source character, as in akhartosatluj1.
            TextBox1.SelectionColor = ForeColour
            TextBox1.SelectionBackColor = BackColour
            TextBox1.SelectionAlignment = TextAlignment

NextChar:

        Next

    End Sub
#End Region

End Class

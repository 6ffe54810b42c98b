''' <summary>
''' Checks both conversion buttons end to end: each test loads RTF into the left pane, picks the
''' from and to fonts, clicks a button through Converted, and reads the right pane back. Fast clicks
''' ToolStripButton2 and Slow clicks ToolStripButton1; otherwise they do the same thing. xUnit
''' builds a new class instance for each test, so the field gives every test its own shown main
''' window whose Load has filled the tables. Fast gives the whole right pane the to font. Slow
''' formats the characters it writes, and FontAt reads that formatting one character at a time.
''' </summary>
Public Class ConvertTests

    Private ReadOnly window As Form3 = MainWindow()

    Private Function Fast(ByVal fromFont As String, ByVal toFont As String, ByVal text As String) As String
        Return Converted(window, window.ToolStripButton2, fromFont, toFont, Rtf(fromFont, text))
    End Function

    Private Function Slow(ByVal fromFont As String, ByVal toFont As String, ByVal text As String) As String
        Return Converted(window, window.ToolStripButton1, fromFont, toFont, Rtf(fromFont, text))
    End Function

    ''' <summary>
    ''' The right pane's selection is left on this one character, so a later read of SelectionFont,
    ''' such as Bold, refers to the same character.
    ''' </summary>
    Private Function FontAt(ByVal index As Integer) As String
        window.TextBox1.Select(index, 1)
        Return window.TextBox1.SelectionFont.Name
    End Function

    <Fact>
    Public Sub FastConvertFontToFontGoesThroughTheTables()
        ' For these letters the legacy codes come out unchanged; the visible change is that Fast
        ' sets the pane's own font to the to font.
        Assert.Equal("kml jl", Fast("AnmolLipi", "Asees", "kml jl"))
        Assert.Equal("Asees", window.TextBox1.Font.Name)
    End Sub

    <Fact>
    Public Sub FastConvertToRaaviWritesUnicode()
        Assert.Equal("ਕਮਲ ਜਲ", Fast("AnmolLipi", "Raavi", "kml jl"))
    End Sub

    <Fact>
    Public Sub FastConvertFromRaaviWritesTheLegacyCodes()
        Assert.Equal("kml jl", Fast("Raavi", "Akhar", "ਕਮਲ ਜਲ"))
    End Sub

    <Fact>
    Public Sub FastConvertToSatlujFusesTheNuktaLetters()
        ' Satluj writes s followed by the nukta mark L as the single code ô, while k and ml keep
        ' AnmolLipi's codes.
        Assert.Equal("ôk ml", Fast("AnmolLipi", "Satluj", "sLk ml"))
    End Sub

    <Fact>
    Public Sub FastConvertFromRaaviToSatlujTakesTheGurmukhiIIGSCodes()
        ' Coming from Unicode, ਸ਼ is written as S, the Gurmukhi_IIGS code, and not as ô.
        Assert.Equal("Sk ml", Fast("Raavi", "Satluj", "ਸ਼ਕ ਮਲ"))
    End Sub

    <Fact>
    Public Sub SlowConvertFontToFontWritesTheToFont()
        Assert.Equal("kml jl", Slow("AnmolLipi", "Akhar", "kml jl"))
        Assert.Equal("Akhar", FontAt(1))
        ' For this pair of fonts, Slow sets Bold as well as the to font on each character it
        ' writes.
        Assert.True(window.TextBox1.SelectionFont.Bold)
    End Sub

    <Fact>
    Public Sub SlowConvertToRaaviWritesUnicode()
        Assert.Equal("ਕਮਲ ਜਲ", Slow("AnmolLipi", "Raavi", "kml jl"))
    End Sub

    <Fact>
    Public Sub SlowConvertFromRaaviWritesTheLegacyCodesInTheToFont()
        Assert.Equal("kml jl", Slow("Raavi", "Akhar", "ਕਮਲ ਜਲ"))
        Assert.Equal("Akhar", FontAt(1))
        Assert.True(window.TextBox1.SelectionFont.Bold)
    End Sub

    <Theory>
    <InlineData("AtamGurmukhi")>
    <InlineData("Pavel")>
    <InlineData("Ranjit")>
    <InlineData("Satluj")>
    Public Sub SlowConvertToTheSatlujLikeFontsFusesTheNuktaLetters(ByVal toFont As String)
        Assert.Equal("ôk ml", Slow("AnmolLipi", toFont, "sLk ml"))
    End Sub

    <Fact>
    Public Sub SlowConvertToGurmukhiIIGSTakesItsOwnCodes()
        ' One code can write several characters: ƒ becomes the three characters n;U, and sL
        ' becomes S.
        Assert.Equal("Sk n;U", Slow("AnmolLipi", "Gurmukhi_IIGS", "sLk ƒ"))
    End Sub

    <Fact>
    Public Sub SihariIsWrittenBeforeItsConsonantInLegacyFontsAndAfterItInUnicode()
        ' In legacy text the sihari i stands before its consonant, and in ipRm before the whole
        ' cluster pR, while Unicode puts it after them; all four conversions must move it.
        Const legacy = "ikqwb ipRm"
        Const unicode = "ਕਿਤਾਬ ਪ੍ਰਿਮ"
        Assert.Equal(unicode, Fast("AnmolLipi", "Raavi", legacy))
        Assert.Equal(unicode, Slow("AnmolLipi", "Raavi", legacy))
        Assert.Equal(legacy, Fast("Raavi", "Akhar", unicode))
        Assert.Equal(legacy, Slow("Raavi", "Akhar", unicode))
    End Sub

    <Fact>
    Public Sub NuktaLettersBecomeOneCodeAndComeBackPrecomposed()
        ' ਸ਼ and ਖ਼ as letter and nukta, then ਜ਼ as one precomposed character.
        Dim unicode = ChrW(&HA38) & ChrW(&HA3C) & ChrW(&HA16) & ChrW(&HA3C) & " " & ChrW(&HA5B)
        ' Slow writes each letter with its nukta, and also the precomposed ਜ਼, as one code each.
        ' Fast keeps each decomposed pair as a letter plus L, but it still writes the precomposed
        ' ਜ਼ as 203.
        Assert.Equal(ChrW(200) & ChrW(201) & " " & ChrW(203), Slow("Raavi", "Akhar", unicode))
        Assert.Equal("sLKL " & ChrW(203), Fast("Raavi", "Akhar", unicode))
        ' Going back to Unicode, each single nukta code from AnmolLipi becomes one precomposed
        ' character rather than a letter and nukta pair.
        Assert.Equal(ChrW(&HA36) & ChrW(&HA5E) & " " & ChrW(&HA33), Fast("AnmolLipi", "Raavi", ChrW(200) & ChrW(204) & " " & ChrW(220)))
    End Sub

    <Fact>
    Public Sub SatlujFusesEachNuktaLetterAndNuUnderEitherOrder()
        ' Six letter and L pairs fuse into six codes. n with M and U fuses into ù whichever order
        ' the two marks come in, and both buttons agree.
        Assert.Equal("ôõö÷øÿ ù ù", Fast("AnmolLipi", "Satluj", "sLKLgLjLPLlL nMU nUM"))
        Assert.Equal("ôõö÷øÿ ù ù", Slow("AnmolLipi", "Satluj", "sLKLgLjLPLlL nMU nUM"))
    End Sub

    <Fact>
    Public Sub APairedCodeOfContextualRulesWritesBothCharacters()
        ' 442 writes K and u, and 405 writes a and u, so both characters of each paired code reach
        ' legacy and Unicode targets alike.
        Dim paired = ChrW(442) & ChrW(405)
        Assert.Equal("Kuau", Fast("AMRIT", "Akhar", paired))
        Assert.Equal("Kuau", Slow("AMRIT", "Akhar", paired))
        Assert.Equal("ਖੁਉ", Fast("AMRIT", "Raavi", paired))
        Assert.Equal("ਖੁਉ", Slow("AMRIT", "Raavi", paired))
    End Sub

    <Fact>
    Public Sub SlowConvertLeavesACharacterNotInTheFromFontAsItIs()
        ' The second km is in DejaVu Sans, not the from font, so Slow copies it across
        ' unconverted.
        Dim text = Converted(window, window.ToolStripButton1, "AnmolLipi", "Raavi", "{\rtf1{\fonttbl{\f0 AnmolLipi;}{\f1 DejaVu Sans;}}\f0\fs20 km\f1 km}")
        Assert.Equal("ਕਮkm", text)
    End Sub

    <Fact>
    Public Sub BothButtonsAskForTheFromFontThenTheToFont()
        window.TextBox2.Text = "kml"
        For Each button In {window.ToolStripButton2, window.ToolStripButton1}
            ' With both boxes cleared, the first click finds no from font; choosing only a from
            ' font makes the second click ask for the to font.
            window.ToolStripComboBox2.SelectedIndex = -1
            window.ToolStripComboBox3.SelectedIndex = -1
            Assert.Equal({"Select Font Which You Want To Convert"}, Answering(AddressOf button.PerformClick))
            window.ToolStripComboBox2.SelectedItem = "Akhar"
            Assert.Equal({"Select Font in Which You Want To Convert"}, Answering(AddressOf button.PerformClick))
        Next
        ' Neither button writes to the right pane while either font is missing.
        Assert.Equal("", window.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SlowConvertFromRaaviGivesEveryGlyphOfACharacterItsFormatting()
        ' ਆ is written as two glyphs and ਕਿ as two swapped ones; the kk after them is in another font.
        Dim text = Converted(window, window.ToolStripButton1, "Raavi", "Akhar", "{\rtf1{\fonttbl{\f0 Raavi;}{\f1 DejaVu Sans;}}\f0\fs20 \u2566?\u2581?\u2623?\f1 kk}")
        Assert.Equal("Ewikkk", text)
        ' Each of the four glyphs, including the two written for ਆ alone, is set in Akhar.
        Assert.Equal({"Akhar", "Akhar", "Akhar", "Akhar"}, Enumerable.Range(0, 4).Select(AddressOf FontAt))
    End Sub

    <Fact>
    Public Sub SlowConvertToGurmukhiIIGSFormatsWhatEachCharacterWrites()
        ' 442, a paired code of AMRIT's row, is written as K and u; x and y are in another font.
        Dim text = Converted(window, window.ToolStripButton1, "AMRIT", "Gurmukhi_IIGS", "{\rtf1{\fonttbl{\f0 AMRIT;}{\f1 DejaVu Sans;}}\f0\fs20 k\u442?\f1 xy\f0 km}")
        Assert.Equal("kKuxykm", text)
        ' Positions 1 and 2 hold K and u, both written from the single code 442, and both take the
        ' to font.
        Assert.Equal({"Gurmukhi_IIGS", "Gurmukhi_IIGS"}, Enumerable.Range(1, 2).Select(AddressOf FontAt))
    End Sub

    <Fact>
    Public Sub SlowConvertSetsBoldForAGurmukhiLysFromFontOnlyWithAListedToFont()
        Slow("GurmukhiLys-010", "Satluj", "kml")
        Assert.Equal("Satluj", FontAt(1))
        Assert.False(window.TextBox1.SelectionFont.Bold)
        Slow("GurmukhiLys-010", "Gurmukhi_IIGS", "kml")
        Assert.Equal("Gurmukhi_IIGS", FontAt(1))
        Assert.False(window.TextBox1.SelectionFont.Bold)
        ' Text in another font comes first here, and Slow leaves its DejaVu Sans in place at the
        ' start of the right pane.
        Converted(window, window.ToolStripButton1, "AnmolLipi", "DRChatrikWeb", "{\rtf1{\fonttbl{\f0 AnmolLipi;}{\f1 DejaVu Sans;}}\f1\fs20 km\f0 km}")
        Assert.Equal("DejaVu Sans", FontAt(0))
    End Sub

    <Fact>
    Public Sub AConversionThatStopsOnAnErrorGivesTheErrorNotTheTimes()
        For Each button In {window.ToolStripButton2, window.ToolStripButton1}
            ' 中 lies outside the Raavi tables, so each button must show only the error's message
            ' box and no box giving the times.
            window.TextBox2.Rtf = Rtf("Raavi", "ਕ中ਕ")
            window.ToolStripComboBox2.SelectedItem = "Raavi"
            window.ToolStripComboBox3.SelectedItem = "Akhar"
            Assert.Equal({"Index was outside the bounds of the array."}, Answering(AddressOf button.PerformClick))
        Next
    End Sub
End Class

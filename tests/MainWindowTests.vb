''' <summary>
''' Drives the main window's menus and toolbar as a user would, then checks the two panes, the files
''' written and the message boxes shown. Each test builds its own window with MainWindow. Any click
''' that opens a dialog runs inside Answering, which collects message box texts and answers other
''' dialogs with FileNamed, Accept or a lambda that closes them. Files go to fresh names in the temp
''' folder from TempName, so no two tests use the same file. The Save tests check that the window
''' remembers the last chosen name from one click to the next.
''' </summary>
Public Class MainWindowTests

    Private Shared Function TempName() As String
        ' The N format gives the Guid as 32 hex digits with no dashes. Callers either add .rtf
        ' themselves or leave the extension off when the window adds it.
        Return Path.Combine(Path.GetTempPath(), "converter-" & Guid.NewGuid().ToString("N"))
    End Function

    <Fact>
    Public Sub OpenReadsAnRtfFileIntoTheLeftPane()
        Dim window = MainWindow()
        Dim name = TempName() & ".rtf"
        ' The file is written as RTF in Akhar, so the check on the first character's font shows
        ' that Open keeps the formatting as well as the text.
        File.WriteAllText(name, Rtf("Akhar", "kml jl"))
        Dim messages = Answering(AddressOf window.OpenToolStripMenuItem.PerformClick, FileNamed(name))
        Assert.Empty(messages)
        Assert.Equal("kml jl", window.TextBox2.Text)
        window.TextBox2.Select(0, 1)
        Assert.Equal("Akhar", window.TextBox2.SelectionFont.Name)
    End Sub

    <Fact>
    Public Sub OpenOfAFileThatIsNotRtfGivesItsMessage()
        Dim window = MainWindow()
        Dim name = TempName() & ".sh"
        ' Mono's RichTextBox reads most files as RTF without an error; a \' without hex digits stops it.
        File.WriteAllText(name, "echo 'it'\''s'")
        Dim messages = Answering(AddressOf window.OpenToolStripMenuItem.PerformClick, FileNamed(name))
        ' The expected text, including its double space, must match the message box exactly.
        Assert.Equal({"Please Open rtf  files or copy paste your data"}, messages)
    End Sub

    <Fact>
    Public Sub OpenWithNoFileGivesItsMessage()
        Dim window = MainWindow()
        ' Closing the file dialog without choosing a file gives the same message as a file that
        ' cannot be read as RTF.
        Dim messages = Answering(AddressOf window.OpenToolStripMenuItem.PerformClick, Sub(dialog) dialog.Close())
        Assert.Equal({"Please Open rtf  files or copy paste your data"}, messages)
    End Sub

    <Fact>
    Public Sub SaveAsksOnceThenWritesTheRightPaneToTheSameFile()
        Dim window = MainWindow()
        Dim name = TempName()
        window.TextBox1.Text = "first"
        ' The name is typed without an extension. The window writes name.rtf, but the message
        ' repeats the name as typed.
        Dim messages = Answering(AddressOf window.SaveToolStripMenuItem.PerformClick, FileNamed(name))
        Assert.Equal({"File Is Saved With File Name:" & name}, messages)
        Assert.Contains("first", File.ReadAllText(name & ".rtf"))

        window.TextBox1.Text = "second"
        Dim asked = 0
        ' This answer counts every dialog that opens. asked staying at 0 shows the second Save
        ' reused the remembered name without opening the dialog, and it shows no message either.
        messages = Answering(AddressOf window.SaveToolStripMenuItem.PerformClick, Sub(dialog)
                                                                                    asked += 1
                                                                                    dialog.Close()
                                                                                End Sub)
        Assert.Equal(0, asked)
        Assert.Empty(messages)
        Assert.Contains("second", File.ReadAllText(name & ".rtf"))
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheRightPaneAsNameDotRtf()
        Dim window = MainWindow()
        Dim name = TempName()
        window.TextBox1.Rtf = Rtf("Akhar", "kml jl")
        Dim messages = Answering(AddressOf window.SaveAsToolStripMenuItem.PerformClick, FileNamed(name))
        Assert.Equal({"File Is Saved With File Name:" & name}, messages)
        Dim saved As New RichTextBox()
        ' Reading the file back through a separate RichTextBox checks that it is real RTF. TrimEnd
        ' drops any line break the load leaves at the end.
        saved.LoadFile(name & ".rtf", RichTextBoxStreamType.RichText)
        Assert.Equal("kml jl", saved.Text.TrimEnd())
    End Sub

    <Fact>
    Public Sub ClearEmptiesBothPanes()
        Dim window = MainWindow()
        window.TextBox1.Text = "right"
        window.TextBox2.Text = "left"
        ' Clear needs no dialog, so it runs outside Answering.
        window.ClearToolStripMenuItem.PerformClick()
        Assert.Equal("", window.TextBox1.Text)
        Assert.Equal("", window.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub UndoAndRedoActOnTheFocusedPane()
        Dim window = MainWindow()
        window.TextBox2.Focus()
        window.TextBox2.SelectedText = "kml"
        ' ToolStripMenuItem1 undoes the typing in the focused left pane and ToolStripMenuItem2
        ' redoes it.
        window.ToolStripMenuItem1.PerformClick()
        Assert.Equal("", window.TextBox2.Text)
        window.ToolStripMenuItem2.PerformClick()
        Assert.Equal("kml", window.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteUseTheFormsOwnClipboard()
        Dim window = MainWindow()
        window.TextBox2.Text = "kml jl"
        window.TextBox2.Focus()
        window.TextBox2.Select(0, 3)
        ' Trace: cutting kml from "kml jl" leaves " jl"; pasting into the right pane gives kml;
        ' copying ml, at 1 and 2, then pasting at the end of the left pane gives " jlml", while
        ' the right pane keeps kml.
        window.CutToolStripMenuItem.PerformClick()
        Assert.Equal(" jl", window.TextBox2.Text)
        window.TextBox1.Focus()
        window.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("kml", window.TextBox1.Text)
        window.TextBox1.Select(1, 2)
        window.CopyToolStripMenuItem.PerformClick()
        window.TextBox2.Focus()
        window.TextBox2.Select(3, 0)
        window.PasteToolStripMenuItem.PerformClick()
        Assert.Equal(" jlml", window.TextBox2.Text)
        Assert.Equal("kml", window.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub CutAndCopyWithNothingSelectedGiveTheirMessage()
        Dim window = MainWindow()
        window.TextBox2.Text = "kml"
        window.TextBox2.Focus()
        ' A zero-length selection makes both Cut and Copy show the message, and the text is left
        ' as it was.
        window.TextBox2.Select(0, 0)
        Dim messages = Answering(Sub()
                                     window.CutToolStripMenuItem.PerformClick()
                                     window.CopyToolStripMenuItem.PerformClick()
                                 End Sub)
        Assert.Equal({"Please Select The Text First", "Please Select The Text First"}, messages)
        Assert.Equal("kml", window.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub InsertDateAndInsertTimeWriteIntoTheFocusedPane()
        Dim window = MainWindow()
        window.TextBox1.Focus()
        window.InsertDateToolStripMenuItem.PerformClick()
        ' CStr of today's date uses the current culture's format, and the inserted text must match
        ' it exactly.
        Assert.Equal(CStr(Now.Date), window.TextBox1.Text)
        window.TextBox1.Text = ""
        window.InsertTimeToolStripMenuItem.PerformClick()
        ' The time must be hours, minutes and seconds with two digits each, followed by fractional
        ' seconds.
        Assert.Matches("^\d\d:\d\d:\d\d\.\d+$", window.TextBox1.Text)
        Assert.Equal("", window.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub FindSelectsEachWholeWordMatchInTurn()
        Dim window = MainWindow()
        ' In "jl jlk kml jl" the whole-word matches are at 0 and 11. The jl inside jlk at 3 must
        ' be passed over, so the second click jumps straight to 11.
        window.TextBox2.Text = "jl jlk kml jl"
        window.TextBox2.Focus()
        ' Focus passes through the left pane before it reaches the find box, and the matches are
        ' then selected in that pane.
        window.findTextBox1.Focus()
        window.findTextBox1.Text = "jl"
        window.ToolStripButton3.PerformClick()
        Assert.Equal(0, window.TextBox2.SelectionStart)
        Assert.Equal(2, window.TextBox2.SelectionLength)
        window.ToolStripButton3.PerformClick()
        Assert.Equal(11, window.TextBox2.SelectionStart)
        Assert.Equal(2, window.TextBox2.SelectionLength)
    End Sub

    <Fact>
    Public Sub ReplaceWritesTheReplacementOverTheSelection()
        Dim window = MainWindow()
        window.TextBox2.Text = "jl kml"
        window.TextBox2.Focus()
        ' The selection 3 to 6 covers kml, which the text of ToolStripTextBox1 replaces.
        window.TextBox2.Select(3, 3)
        window.ToolStripTextBox1.Text = "Gr"
        window.ToolStripButton4.PerformClick()
        Assert.Equal("jl Gr", window.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub BackColorAndForecolorColourTheSelection()
        Dim window = MainWindow()
        window.TextBox2.Text = "kml jl"
        window.TextBox2.Focus()
        window.TextBox2.Select(0, 3)
        ' Each dialog is preset with its colour and Accept takes it as it stands. Character 1 lies
        ' inside the selection and must carry both colours; character 4 lies outside it and must
        ' not be red.
        window.ColorDialog1.Color = Color.Yellow
        Answering(AddressOf window.BackColorToolStripMenuItem.PerformClick, AddressOf Accept)
        window.ColorDialog1.Color = Color.Red
        Answering(AddressOf window.ForecolorToolStripMenuItem.PerformClick, AddressOf Accept)
        window.TextBox2.Select(1, 1)
        Assert.Equal(Color.Yellow.ToArgb(), window.TextBox2.SelectionBackColor.ToArgb())
        Assert.Equal(Color.Red.ToArgb(), window.TextBox2.SelectionColor.ToArgb())
        window.TextBox2.Select(4, 1)
        Assert.NotEqual(Color.Red.ToArgb(), window.TextBox2.SelectionColor.ToArgb())
    End Sub

    <Fact>
    Public Sub ColoursWithNothingSelectedGiveTheirMessage()
        Dim window = MainWindow()
        ' The left pane is empty, so nothing can be selected and each colour item shows the
        ' message instead of opening its dialog.
        window.TextBox2.Focus()
        Dim messages = Answering(Sub()
                                     window.BackColorToolStripMenuItem.PerformClick()
                                     window.ForecolorToolStripMenuItem.PerformClick()
                                 End Sub)
        Assert.Equal({"Please Select The Text First", "Please Select The Text First"}, messages)
    End Sub

    <Fact>
    Public Sub FontSetsTheSelectionsFamilyAndSize()
        Dim window = MainWindow()
        window.TextBox2.Text = "kml jl"
        window.TextBox2.Focus()
        window.TextBox2.Select(0, 3)
        ' The dialog's font is bold, yet the selection is expected to stay Regular: only the
        ' family and the size are carried over.
        window.FontDialog1.Font = New Font("Akhar", 16, FontStyle.Bold)
        Answering(AddressOf window.FontToolStripMenuItem.PerformClick, AddressOf Accept)
        window.TextBox2.Select(1, 1)
        Assert.Equal("Akhar", window.TextBox2.SelectionFont.Name)
        Assert.Equal(16, window.TextBox2.SelectionFont.Size)
        Assert.Equal(FontStyle.Regular, window.TextBox2.SelectionFont.Style)
    End Sub

    <Fact>
    Public Sub ArrangeLaysThePanesOutAndResizingKeepsTheLayout()
        Dim window = MainWindow()
        ' The window is put into Normal state first, as a maximized window would not take the new
        ' size.
        window.WindowState = FormWindowState.Normal
        window.Size = New Size(1000, 700)
        window.HorizontalToolStripMenuItem.PerformClick()
        ' At 1000 by 700 the horizontal layout gives the panes heights of 260 and 290 with a gap
        ' of 10 between them.
        Assert.Equal(New Rectangle(5, 70, 975, 260), window.TextBox2.Bounds)
        Assert.Equal(New Rectangle(5, 340, 975, 290), window.TextBox1.Bounds)
        window.Size = New Size(1100, 800)
        ' After resizing to 1100 by 800, both heights become 310 and the widths follow the window,
        ' so resizing keeps the horizontal layout.
        Assert.Equal(New Rectangle(5, 70, 1075, 310), window.TextBox2.Bounds)
        Assert.Equal(New Rectangle(5, 390, 1075, 310), window.TextBox1.Bounds)
        window.VerticalToolStripMenuItem.PerformClick()
        ' The vertical layout puts the panes side by side, each 535 wide with a gap of 5 between
        ' them, and resizing back keeps this layout too.
        Assert.Equal(New Rectangle(5, 70, 535, 665), window.TextBox2.Bounds)
        Assert.Equal(New Rectangle(545, 70, 535, 665), window.TextBox1.Bounds)
        window.Size = New Size(1000, 700)
        Assert.Equal(New Rectangle(5, 70, 485, 605), window.TextBox2.Bounds)
        Assert.Equal(New Rectangle(495, 70, 485, 605), window.TextBox1.Bounds)
    End Sub

    <Fact>
    Public Sub TheSplashShowsTheMainWindowAndHidesItself()
        Dim splash As New Form1()
        splash.Show()
        Dim deadline = Now.AddSeconds(15)
        ' Messages are pumped for up to 15 seconds so the splash's own events can run. A timeout
        ' leaves the splash visible, and the first assert reports it.
        While splash.Visible AndAlso Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.False(splash.Visible)
        Assert.True(Application.OpenForms.OfType(Of Form3).Any(Function(window) window.Visible))
    End Sub

    <Fact>
    Public Sub HelpAboutOpensTheAboutWindow()
        MainWindow().AboutFontConverterToolStripMenuItem.PerformClick()
        ' Single requires exactly one about window among all open forms.
        Assert.True(Application.OpenForms.OfType(Of about).Single().Visible)
    End Sub

    <Fact>
    Public Sub HelpHowToUseOpensTheHelpWindow()
        MainWindow().HowToUseToolStripMenuItem.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of Helpform).Single().Visible)
    End Sub

    <Fact>
    Public Sub EditFindSelectsTheWordInTheFocusedPane()
        Dim window = MainWindow()
        window.TextBox2.Text = "kml jl kml"
        window.TextBox2.Focus()
        Answering(AddressOf window.FindToolStripMenuItem.PerformClick, Sub(dialog)
                                                                         ' The Find dialog's own TextBox1 takes the word. In
                                                                         ' "kml jl kml" the first match starts at 4.
                                                                         dialog.Controls("TextBox1").Text = "jl"
                                                                         Accept(dialog)
                                                                     End Sub)
        Assert.Equal(4, window.TextBox2.SelectionStart)
        Assert.Equal(2, window.TextBox2.SelectionLength)
    End Sub

    <Fact>
    Public Sub PrintWritesAPageWithTheRightPanesText()
        Dim window = MainWindow()
        window.TextBox1.Text = "Printed kml"
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(folder)
        Dim before = Directory.GetFiles(folder)
        ' Accept takes the print dialog's defaults. The test expects that printer to write a PDF
        ' into the PDF folder under the user's home.
        Answering(AddressOf window.PrintToolStripMenuItem.PerformClick, AddressOf Accept)
        Dim deadline = Now.AddSeconds(30)
        Dim printed As String = Nothing
        ' It polls for up to 30 seconds for a file that was not there before, then reads its text
        ' with pdftotext, whose - argument sends the text to standard output.
        While printed Is Nothing AndAlso Now < deadline
            Threading.Thread.Sleep(200)
            printed = Directory.GetFiles(folder).Except(before).FirstOrDefault()
        End While
        Assert.NotNull(printed)
        Dim pdftotext = Process.Start(New ProcessStartInfo("pdftotext", """" & printed & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.Contains("Printed kml", pdftotext.StandardOutput.ReadToEnd())
    End Sub

    <Fact>
    Public Sub CancellingSaveOrSaveAsWritesNothingAndSaveAsksAgain()
        Dim window = MainWindow()
        window.TextBox1.Text = "kept"
        Dim cancel As Action(Of Form) = Sub(dialog) dialog.Close()
        ' Cancelling either dialog writes nothing and shows no message.
        Assert.Empty(Answering(AddressOf window.SaveToolStripMenuItem.PerformClick, cancel))
        Assert.Empty(Answering(AddressOf window.SaveAsToolStripMenuItem.PerformClick, cancel))
        Dim name = TempName()
        ' Save still asks for a name after the cancel, since FileNamed must answer a dialog for
        ' this message to appear.
        Assert.Equal({"File Is Saved With File Name:" & name}, Answering(AddressOf window.SaveToolStripMenuItem.PerformClick, FileNamed(name)))
    End Sub

    <Fact>
    Public Sub ASaveThatFailsGivesTheErrorAndSaveAsksAgain()
        Dim window = MainWindow()
        Dim name = TempName()
        ' A folder stands where the file would go.
        Directory.CreateDirectory(name & ".rtf")
        window.TextBox1.Text = "kept"
        Dim messages = Answering(AddressOf window.SaveToolStripMenuItem.PerformClick, FileNamed(name))
        ' The folder makes the write fail, so the one message shown is the error, not the success
        ' text.
        Assert.DoesNotContain("File Is Saved", messages.Single())
        name = TempName()
        ' The failed name is not kept, so the next Save opens the dialog again and writes the new
        ' name.
        Assert.Equal({"File Is Saved With File Name:" & name}, Answering(AddressOf window.SaveToolStripMenuItem.PerformClick, FileNamed(name)))
    End Sub

    <Fact>
    Public Sub SaveAfterSaveAsWritesTheFileChosenThere()
        Dim window = MainWindow()
        Dim first = TempName(), second = TempName()
        window.TextBox1.Text = "one"
        Answering(AddressOf window.SaveToolStripMenuItem.PerformClick, FileNamed(first))
        Answering(AddressOf window.SaveAsToolStripMenuItem.PerformClick, FileNamed(second))
        window.TextBox1.Text = "two"
        ' No answer is given, so this Save must not open a dialog. It writes two to the file
        ' chosen by Save As, and the first file keeps one.
        Answering(AddressOf window.SaveToolStripMenuItem.PerformClick)
        Assert.Contains("one", File.ReadAllText(first & ".rtf"))
        Assert.Contains("two", File.ReadAllText(second & ".rtf"))
    End Sub

    <Fact>
    Public Sub CancellingTheFontOrColourDialogLeavesTheSelectionAsItIs()
        Dim window = MainWindow()
        window.TextBox2.Rtf = Rtf("Akhar", "kml jl")
        window.TextBox2.Focus()
        window.TextBox2.Select(0, 3)
        ' The presets differ from the text's Akhar font and default colours, so any value the
        ' dialogs applied would show in the asserts below.
        window.FontDialog1.Font = New Font("Satluj", 16)
        window.ColorDialog1.Color = Color.Yellow
        Dim cancel As Action(Of Form) = Sub(dialog) dialog.Close()
        For Each item In {window.FontToolStripMenuItem, window.BackColorToolStripMenuItem, window.ForecolorToolStripMenuItem}
            Answering(AddressOf item.PerformClick, cancel)
        Next
        ' Character 1 lies inside the selection made before the cancelled dialogs.
        window.TextBox2.Select(1, 1)
        Assert.Equal("Akhar", window.TextBox2.SelectionFont.Name)
        Assert.NotEqual(Color.Yellow.ToArgb(), window.TextBox2.SelectionBackColor.ToArgb())
        Assert.NotEqual(Color.Yellow.ToArgb(), window.TextBox2.SelectionColor.ToArgb())
    End Sub
End Class

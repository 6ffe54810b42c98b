<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real windows on the test's own thread and answers the dialogs and message boxes
''' that a handler opens, so that none blocks the run.
''' </summary>
Friend Module Dialogs

    ''' <summary>
    ''' A new main window, shown, so that its Load fills the tables. It is never disposed: its
    ''' Disposed handler ends the process.
    ''' </summary>
    Function MainWindow() As Form3
        Dim window As New Form3()
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    ''' <summary>
    ''' Runs action. Each message box that opens meanwhile is closed and its text collected; any
    ''' other dialog goes to answer once. Windows left open by earlier tests are passed over.
    ''' </summary>
    Function Answering(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim seen As New Dictionary(Of Form, Integer)
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each window As Form In Application.OpenForms.Cast(Of Form).Except(before).ToList()
                    If Not window.Modal OrElse Not window.Visible Then Continue For
                    ' A message box is answered on the second tick that sees it, once it has finished
                    ' opening; any other dialog on the twentieth, as Mono's file dialog can hang when
                    ' answered before it has filled its folder view.
                    seen(window) = If(seen.ContainsKey(window), seen(window), 0) + 1
                    If seen(window) <> If(window.GetType().Name = "MessageBoxForm", 2, 20) Then Continue For
                    If window.GetType().Name = "MessageBoxForm" Then
                        messages.Add(window.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window).ToString())
                        window.Close()
                    Else
                        answer(window)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return messages
    End Function

    ''' <summary>Answers a file dialog as a user would: the path typed as the file name, then Open or Save.</summary>
    Function FileNamed(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   dialog.Controls.OfType(Of ComboBox).First(Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   dialog.AcceptButton.PerformClick()
               End Sub
    End Function

    ''' <summary>Answers a dialog with its OK button.</summary>
    Sub Accept(ByVal dialog As Form)
        If dialog.AcceptButton IsNot Nothing Then
            dialog.AcceptButton.PerformClick()
        Else
            dialog.Controls.OfType(Of Button).First(Function(button) button.Text = "OK").PerformClick()
        End If
    End Sub

    ''' <summary>RTF of text in one font, as File > Open would read it.</summary>
    Function Rtf(ByVal font As String, ByVal text As String) As String
        Return "{\rtf1{\fonttbl{\f0 " & font & ";}}\f0\fs20 " & String.Concat(text.Select(Function(c) If(AscW(c) < 128, c.ToString(), "\u" & AscW(c) & "?"))) & "}"
    End Function

    ''' <summary>Puts RTF in the left pane, picks the two fonts and clicks the button; returns the right pane's text.</summary>
    Function Converted(ByVal window As Form3, ByVal button As ToolStripButton, ByVal fromFont As String, ByVal toFont As String, ByVal rtfText As String) As String
        window.TextBox2.Rtf = rtfText
        window.ToolStripComboBox2.SelectedItem = fromFont
        window.ToolStripComboBox3.SelectedItem = toFont
        Answering(AddressOf button.PerformClick)
        Return window.TextBox1.Text
    End Function
End Module

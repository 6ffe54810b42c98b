<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Helpform
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "1. Type, paste or open (File > Open, an RTF file) the text into the left pane." & vbCrLf & _
            "2. Pick the text's font in From Font and the font to convert it into in To Font." & vbCrLf & _
            "3. Fast Convert converts the text alone. Slow Convert keeps each character's font, colour and alignment, and converts only the characters in the From font." & vbCrLf & _
            "4. The result is in the right pane. File > Save and Save As write it as an RTF file." & vbCrLf & _
            "5. Find: type the word into Text To Find on the toolbar and click Find; each click selects the next match in the pane that last had focus. Replace: select the text, type into Text To Replace and click Replace." & vbCrLf & _
            "6. Format: BackColor, Forecolor and Font change the selected text of the pane that last had focus; Arrange puts the panes side by side (Vertical) or one above the other (Horizontal)."
        '
        'Helpform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 260)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Helpform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "How To Use"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class

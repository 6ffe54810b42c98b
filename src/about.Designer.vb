<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Raavi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ਪੰਜਾਬੀ ਯੂਨੀਕੋਡ ਫੌਂਟ ਕਨਵਰਟਰ, Punjabi Unicode Font Converter" & vbCrLf & "Ver:1.0.1" & vbCrLf & vbCrLf & _
            "ਨਿਰਮਾਣ ਕਰਤਾ" & vbCrLf & "ਡਾ. ਅਮਨ ਵਰਮਾ, ਪੰਜਾਬੀ ਵਿਭਾਗ" & vbCrLf & "ਸ. ਜਸਪਾਲ ਗਿੱਲ, ਗਣਿਤ ਵਿਭਾਗ" & vbCrLf & "ਸਮਰਪਿਤ: ਸ. ਹਰਦੀਪ ਸੰਧੂ" & vbCrLf & vbCrLf & _
            "Developed By: Dr. Sample Author & S. Example Developer" & vbCrLf & "+91-5550100100, 5550100101, info@fontconverter.example"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 230)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "about"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About Font Converter"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class

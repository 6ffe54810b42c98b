Partial Class Form3
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForecolorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToUseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutFontConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox3 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.findTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.TextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TextBox1 = New System.Windows.Forms.RichTextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MenuStrip1.Font = New System.Drawing.Font("Copperplate Gothic Bold", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.FormatToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ToolStripButton6, Me.ToolStripComboBox2, Me.ToolStripButton11, Me.ToolStripComboBox3, Me.ToolStripButton7, Me.ToolStripButton2, Me.ToolStripButton12, Me.ToolStripButton1, Me.ToolStripButton8, Me.findTextBox1, Me.ToolStripButton3, Me.ToolStripButton9, Me.ToolStripTextBox1, Me.ToolStripButton4, Me.ToolStripButton10, Me.ToolStripButton5})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1212, 61)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ClearToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(54, 57)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ClearToolStripMenuItem.Text = "Clear"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.InsertDateToolStripMenuItem, Me.InsertTimeToolStripMenuItem, Me.FindToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(55, 57)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem1.Text = "Undo"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripMenuItem2.Text = "Redo"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'InsertDateToolStripMenuItem
        '
        Me.InsertDateToolStripMenuItem.Name = "InsertDateToolStripMenuItem"
        Me.InsertDateToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.InsertDateToolStripMenuItem.Text = "Insert Date"
        '
        'InsertTimeToolStripMenuItem
        '
        Me.InsertTimeToolStripMenuItem.Name = "InsertTimeToolStripMenuItem"
        Me.InsertTimeToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.InsertTimeToolStripMenuItem.Text = "Insert Time"
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.FindToolStripMenuItem.Text = "Find"
        '
        'FormatToolStripMenuItem
        '
        Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackColorToolStripMenuItem, Me.ForecolorToolStripMenuItem, Me.FontToolStripMenuItem, Me.ArrangeToolStripMenuItem})
        Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
        Me.FormatToolStripMenuItem.Size = New System.Drawing.Size(83, 57)
        Me.FormatToolStripMenuItem.Text = "Fo&rmat"
        '
        'BackColorToolStripMenuItem
        '
        Me.BackColorToolStripMenuItem.Name = "BackColorToolStripMenuItem"
        Me.BackColorToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.BackColorToolStripMenuItem.Text = "BackColor"
        '
        'ForecolorToolStripMenuItem
        '
        Me.ForecolorToolStripMenuItem.Name = "ForecolorToolStripMenuItem"
        Me.ForecolorToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ForecolorToolStripMenuItem.Text = "Forecolor"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'ArrangeToolStripMenuItem
        '
        Me.ArrangeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HorizontalToolStripMenuItem, Me.VerticalToolStripMenuItem})
        Me.ArrangeToolStripMenuItem.Name = "ArrangeToolStripMenuItem"
        Me.ArrangeToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ArrangeToolStripMenuItem.Text = "Arrange"
        '
        'HorizontalToolStripMenuItem
        '
        Me.HorizontalToolStripMenuItem.Name = "HorizontalToolStripMenuItem"
        Me.HorizontalToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.HorizontalToolStripMenuItem.Text = "Horizontal"
        '
        'VerticalToolStripMenuItem
        '
        Me.VerticalToolStripMenuItem.Name = "VerticalToolStripMenuItem"
        Me.VerticalToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.VerticalToolStripMenuItem.Text = "Vertical"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToUseToolStripMenuItem, Me.AboutFontConverterToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(66, 57)
        Me.HelpToolStripMenuItem.Text = "He&lp "
        '
        'HowToUseToolStripMenuItem
        '
        Me.HowToUseToolStripMenuItem.Name = "HowToUseToolStripMenuItem"
        Me.HowToUseToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.HowToUseToolStripMenuItem.Text = "How To Use"
        '
        'AboutFontConverterToolStripMenuItem
        '
        Me.AboutFontConverterToolStripMenuItem.Name = "AboutFontConverterToolStripMenuItem"
        Me.AboutFontConverterToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.AboutFontConverterToolStripMenuItem.Text = "About Font Converter"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.ss
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 54)
        Me.ToolStripButton6.Text = "Find"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.Font = New System.Drawing.Font("Copperplate Gothic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"Ajitjanmeja22", "Akhar", "AMRIT", "Amritboli", "AmrLipi", "AmrLipiHeavy", "AmrLipiLight", "AmrLipiSlim", "AmrLipiThick", "AmrLipiThickTight", "AmrNeon", "AmrOutlined", "AnmolAmrit", "AnmolAmritLight", "AnmolKalmi", "AnmolLipi", "AnmolLipiHeavy", "AnmolLipiLight", "AnmolLipiSlim", "AnmolLipiThick", "AnmolLipiThickTight", "AnmolNeon", "AnmolOutlined", "AnmolRaised", "AnmolUbhri", "Asees", "AseesKalmi", "AseesLight", "AseesNeon", "AseesOutlined", "AseesRaised", "AseesSlim", "AseesThick", "AseesThickTight", "AseesUbhri", "AtamGurmukhi", "Bjanmeja5A", "Chatrik", "DRChatrikWeb", "CPPL", "Gul-P1-BldItalic", "Gul-P1-Bold", "Gul-P2-Bold", "Gul-P3Bold", "Gul-P4Bold", "Gul-P5Bold", "Gul-P5Normal", "GurbaniAkhar", "GurbaniAkharHeavy", "GurbaniAkharLight", "GurbaniAkharSlim", "GurbaniAkharThick", "GurbaniAkharThickWeb", "GurbaniKalmi", "GurbaniLipi", "Gurbani-Lipi", "GurbaniLipiLight", "GurbaniRaised", "GurbaniUbhri", "GurbaniWebThick", "gurilpI", "Gurmukhi", "Gurm001", "Gurmukhi_IIGS", "GurmukhiIIGS", "GurmukhiLys 010", "GurmukhiLys 010", "GurmukhiLys 010 Condensed", "GurmukhiLys 010 Italic", "GurmukhiLys 010 Thin", "GurmukhiLys 010 Wide", "GurmukhiLys 020", "GurmukhiLys 020", "GurmukhiLys 020 Bold Italic", "GurmukhiLys 020 Condensed", "GurmukhiLys 020 Thin", "GurmukhiLys 020 Wide", "GurmukhiLys 030", "GurmukhiLys 030", "GurmukhiLys 030 Condensed", "GurmukhiLys 030 Thin", "GurmukhiLys 030 Wide", "GurmukhiLys 040", "GurmukhiLys 040", "GurmukhiLys 040 Condensed", "GurmukhiLys 040 Wide", "GurmukhiLys-010", "GurmukhiLys-010Condensed", "GurmukhiLys-010Italic", "GurmukhiLys-010Thin", "GurmukhiLys-010Wide", "GurmukhiLys-020", "GurmukhiLys-020BoldItaic", "GurmukhiLys-020Condensed", "GurmukhiLys-020Thin", "GurmukhiLys-020Wide", "GurmukhiLys-030", "GurmukhiLys-030Condensed", "GurmukhiLys-030Thin", "GurmukhiLys-030Wide", "GurmukhiLys-040", "GurmukhiLys-040Condensed", "GurmukhiLys-040Wide", "GuruGranthLipi", "GuruGranthLipiHeavy", "GuruGranthLipiLight", "GuruGranthLipiSlim", "GuruGranthLipiThicK", "Janmeja Mini33g", "Janmeja2000", "Janmeja2000JT", "Janmeja2000W", "Janmeja2000W1", "Janmeja2000WB", "Janmeja2002M", "Janmeja2920T2", "Janmeja3000", "Janmeja50", "Janmeja52", "Janmeja707", "Janmejadr", "JanmejaP", "Janmejattf", "JanmejattfBold", "Janmejattfout", "Jhelum", "Joy", "Likhari_P", "Likhari_R", "LMP_Amrik", "LMP_Amrik Condensed", "LMP_Amrik Thin", "LMP_Amrik Wide", "LMP_TARAN", "LMP_TARAN Condensed", "LMP_TARAN Thin", "LMP_TARAN Wide", "Merapunjab", "NARGIS", "Pavel", "PRIME-JA", "PRIMEJAA", "Puhk1", "PUN-AdhunikB", "PUN-AdhunikN", "Punja004", "Punjabi", "Punjabi Sans", "PUNJABIstandard", "Raavi", "Ranjit", "Samtol", "SamtolAmrit", "SamtolAmritLight", "SamtolKalmi", "SamtolThick", "Satluj", "Savi", "Seerat", "SGP1", "SGP-1", "SriAngad", "TERAFONT-Maharaja", "WebAkharSlim", "WebAkharThick"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(140, 57)
        Me.ToolStripComboBox2.Text = " From Font"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = My.Resources.Resources.ss
        Me.ToolStripButton11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 54)
        Me.ToolStripButton11.Text = "Find"
        '
        'ToolStripComboBox3
        '
        Me.ToolStripComboBox3.Font = New System.Drawing.Font("Copperplate Gothic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox3.Items.AddRange(New Object() {"Ajitjanmeja22", "Akhar", "AMRIT", "Amritboli", "AmrLipi", "AmrLipiHeavy", "AmrLipiLight", "AmrLipiSlim", "AmrLipiThick", "AmrLipiThickTight", "AmrNeon", "AmrOutlined", "AnmolAmrit", "AnmolAmritLight", "AnmolKalmi", "AnmolLipi", "AnmolLipiHeavy", "AnmolLipiLight", "AnmolLipiSlim", "AnmolLipiThick", "AnmolLipiThickTight", "AnmolNeon", "AnmolOutlined", "AnmolRaised", "AnmolUbhri", "Asees", "AseesKalmi", "AseesLight", "AseesNeon", "AseesOutlined", "AseesRaised", "AseesSlim", "AseesThick", "AseesThickTight", "AseesUbhri", "AtamGurmukhi", "Bjanmeja5A", "Chatrik", "DRChatrikWeb", "CPPL", "Gul-P1-BldItalic", "Gul-P1-Bold", "Gul-P2-Bold", "Gul-P3Bold", "Gul-P4Bold", "Gul-P5Bold", "Gul-P5Normal", "GurbaniAkhar", "GurbaniAkharHeavy", "GurbaniAkharLight", "GurbaniAkharSlim", "GurbaniAkharThick", "GurbaniAkharThickWeb", "GurbaniKalmi", "GurbaniLipi", "Gurbani-Lipi", "GurbaniLipiLight", "GurbaniRaised", "GurbaniUbhri", "GurbaniWebThick", "gurilpI", "Gurmukhi", "Gurm001", "Gurmukhi_IIGS", "GurmukhiIIGS", "GurmukhiLys 010", "GurmukhiLys 010", "GurmukhiLys 010 Condensed", "GurmukhiLys 010 Italic", "GurmukhiLys 010 Thin", "GurmukhiLys 010 Wide", "GurmukhiLys 020", "GurmukhiLys 020", "GurmukhiLys 020 Bold Italic", "GurmukhiLys 020 Condensed", "GurmukhiLys 020 Thin", "GurmukhiLys 020 Wide", "GurmukhiLys 030", "GurmukhiLys 030", "GurmukhiLys 030 Condensed", "GurmukhiLys 030 Thin", "GurmukhiLys 030 Wide", "GurmukhiLys 040", "GurmukhiLys 040", "GurmukhiLys 040 Condensed", "GurmukhiLys 040 Wide", "GurmukhiLys-010", "GurmukhiLys-010Condensed", "GurmukhiLys-010Italic", "GurmukhiLys-010Thin", "GurmukhiLys-010Wide", "GurmukhiLys-020", "GurmukhiLys-020BoldItaic", "GurmukhiLys-020Condensed", "GurmukhiLys-020Thin", "GurmukhiLys-020Wide", "GurmukhiLys-030", "GurmukhiLys-030Condensed", "GurmukhiLys-030Thin", "GurmukhiLys-030Wide", "GurmukhiLys-040", "GurmukhiLys-040Condensed", "GurmukhiLys-040Wide", "GuruGranthLipi", "GuruGranthLipiHeavy", "GuruGranthLipiLight", "GuruGranthLipiSlim", "GuruGranthLipiThicK", "Janmeja Mini33g", "Janmeja2000", "Janmeja2000JT", "Janmeja2000W", "Janmeja2000W1", "Janmeja2000WB", "Janmeja2002M", "Janmeja2920T2", "Janmeja3000", "Janmeja50", "Janmeja52", "Janmeja707", "Janmejadr", "JanmejaP", "Janmejattf", "JanmejattfBold", "Janmejattfout", "Jhelum", "Joy", "Likhari_P", "Likhari_R", "LMP_Amrik", "LMP_Amrik Condensed", "LMP_Amrik Thin", "LMP_Amrik Wide", "LMP_TARAN", "LMP_TARAN Condensed", "LMP_TARAN Thin", "LMP_TARAN Wide", "Merapunjab", "NARGIS", "Pavel", "PRIME-JA", "PRIMEJAA", "Puhk1", "PUN-AdhunikB", "PUN-AdhunikN", "Punja004", "Punjabi", "Punjabi Sans", "PUNJABIstandard", "Raavi", "Ranjit", "Samtol", "SamtolAmrit", "SamtolAmritLight", "SamtolKalmi", "SamtolThick", "Satluj", "Savi", "Seerat", "SGP1", "SGP-1", "SriAngad", "TERAFONT-Maharaja", "WebAkharSlim", "WebAkharThick"})
        Me.ToolStripComboBox3.Name = "ToolStripComboBox3"
        Me.ToolStripComboBox3.Size = New System.Drawing.Size(140, 57)
        Me.ToolStripComboBox3.Text = "To Font"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = My.Resources.Resources.ss
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 54)
        Me.ToolStripButton7.Text = "Find"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources._with
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(104, 54)
        Me.ToolStripButton2.Text = "Fast Convert"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = My.Resources.Resources.ss
        Me.ToolStripButton12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 54)
        Me.ToolStripButton12.Text = "Find"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ToolStripButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.with1
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(104, 54)
        Me.ToolStripButton1.Text = "Slow Convert"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = My.Resources.Resources.ss
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 54)
        Me.ToolStripButton8.Text = "Find"
        '
        'findTextBox1
        '
        Me.findTextBox1.Font = New System.Drawing.Font("Copperplate Gothic Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findTextBox1.Name = "findTextBox1"
        Me.findTextBox1.Size = New System.Drawing.Size(100, 57)
        Me.findTextBox1.Text = "Text To Find"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.find
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(44, 54)
        Me.ToolStripButton3.Text = "Find"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = My.Resources.Resources.ss
        Me.ToolStripButton9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 54)
        Me.ToolStripButton9.Text = "Find"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Copperplate Gothic Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(120, 57)
        Me.ToolStripTextBox1.Text = "Text To Replace"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.repl
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(44, 54)
        Me.ToolStripButton4.Text = "Replace"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = My.Resources.Resources.ss
        Me.ToolStripButton10.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 54)
        Me.ToolStripButton10.Text = "Find"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources._exit
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(44, 54)
        Me.ToolStripButton5.Text = "Exit"
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsTab = True
        Me.TextBox2.AutoWordSelection = True
        Me.TextBox2.Font = New System.Drawing.Font("Raavi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.AlphaFull
        Me.TextBox2.Location = New System.Drawing.Point(13, 65)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(516, 436)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsTab = True
        Me.TextBox1.Font = New System.Drawing.Font("Raavi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(537, 65)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(516, 436)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Text = ""
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 505)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1212, 22)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "DD"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(620, 17)
        Me.ToolStripStatusLabel2.Text = "Developed By: Dr. Sample Author & S. Example Developer  +91-5550100100, 5550100101" & _
            ", info@fontconverter.example"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(550, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1212, 527)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form3"
        Me.Text = "ਪੰਜਾਬੀ ਯੂਨੀਕੋਡ ਫੌਂਟ ਕਨਵਰਟਰ, Punjabi Unicode Font Converter "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForecolorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToUseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutFontConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
End Class

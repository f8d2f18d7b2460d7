<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.scrollBackBlue = New System.Windows.Forms.VScrollBar
        Me.txtBackBlue = New System.Windows.Forms.TextBox
        Me.scrollBackGreen = New System.Windows.Forms.VScrollBar
        Me.txtBackGreen = New System.Windows.Forms.TextBox
        Me.scrollBackRed = New System.Windows.Forms.VScrollBar
        Me.txtBackRed = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblSampleColor = New System.Windows.Forms.Label
        Me.scrollForeBlue = New System.Windows.Forms.VScrollBar
        Me.txtForeBlue = New System.Windows.Forms.TextBox
        Me.scrollForeGreen = New System.Windows.Forms.VScrollBar
        Me.txtForeGreen = New System.Windows.Forms.TextBox
        Me.scrollForeRed = New System.Windows.Forms.VScrollBar
        Me.txtForeRed = New System.Windows.Forms.TextBox
        Me.scrollSelectTile = New System.Windows.Forms.VScrollBar
        Me.cboCancel = New System.Windows.Forms.ComboBox
        Me.cboAction = New System.Windows.Forms.ComboBox
        Me.cboSelect = New System.Windows.Forms.ComboBox
        Me.cboDown = New System.Windows.Forms.ComboBox
        Me.cboUp = New System.Windows.Forms.ComboBox
        Me.cboLeft = New System.Windows.Forms.ComboBox
        Me.cboRight = New System.Windows.Forms.ComboBox
        Me.chkDrawWallpaper = New System.Windows.Forms.CheckBox
        Me.lblDefaults = New System.Windows.Forms.Label
        Me.chkMusic = New System.Windows.Forms.CheckBox
        Me.chkSound = New System.Windows.Forms.CheckBox
        Me.imgTilePaper = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblOK = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.imgTilePaper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(398, 31)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Options, Sound, and Controls"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(32, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.scrollBackBlue)
        Me.Panel1.Controls.Add(Me.txtBackBlue)
        Me.Panel1.Controls.Add(Me.scrollBackGreen)
        Me.Panel1.Controls.Add(Me.txtBackGreen)
        Me.Panel1.Controls.Add(Me.scrollBackRed)
        Me.Panel1.Controls.Add(Me.txtBackRed)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.lblSampleColor)
        Me.Panel1.Controls.Add(Me.scrollForeBlue)
        Me.Panel1.Controls.Add(Me.txtForeBlue)
        Me.Panel1.Controls.Add(Me.scrollForeGreen)
        Me.Panel1.Controls.Add(Me.txtForeGreen)
        Me.Panel1.Controls.Add(Me.scrollForeRed)
        Me.Panel1.Controls.Add(Me.txtForeRed)
        Me.Panel1.Controls.Add(Me.scrollSelectTile)
        Me.Panel1.Controls.Add(Me.cboCancel)
        Me.Panel1.Controls.Add(Me.cboAction)
        Me.Panel1.Controls.Add(Me.cboSelect)
        Me.Panel1.Controls.Add(Me.cboDown)
        Me.Panel1.Controls.Add(Me.cboUp)
        Me.Panel1.Controls.Add(Me.cboLeft)
        Me.Panel1.Controls.Add(Me.cboRight)
        Me.Panel1.Controls.Add(Me.chkDrawWallpaper)
        Me.Panel1.Controls.Add(Me.lblDefaults)
        Me.Panel1.Controls.Add(Me.chkMusic)
        Me.Panel1.Controls.Add(Me.chkSound)
        Me.Panel1.Controls.Add(Me.imgTilePaper)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblOK)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(616, 472)
        Me.Panel1.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(520, 136)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 149
        Me.Label22.Text = "B"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(448, 136)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 148
        Me.Label23.Text = "G"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(376, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 147
        Me.Label24.Text = "R"
        '
        'scrollBackBlue
        '
        Me.scrollBackBlue.LargeChange = 1
        Me.scrollBackBlue.Location = New System.Drawing.Point(568, 136)
        Me.scrollBackBlue.Maximum = 255
        Me.scrollBackBlue.Name = "scrollBackBlue"
        Me.scrollBackBlue.Size = New System.Drawing.Size(16, 16)
        Me.scrollBackBlue.TabIndex = 146
        Me.scrollBackBlue.Value = 1
        '
        'txtBackBlue
        '
        Me.txtBackBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackBlue.Location = New System.Drawing.Point(536, 136)
        Me.txtBackBlue.MaxLength = 3
        Me.txtBackBlue.Name = "txtBackBlue"
        Me.txtBackBlue.Size = New System.Drawing.Size(32, 20)
        Me.txtBackBlue.TabIndex = 145
        '
        'scrollBackGreen
        '
        Me.scrollBackGreen.LargeChange = 1
        Me.scrollBackGreen.Location = New System.Drawing.Point(496, 136)
        Me.scrollBackGreen.Maximum = 255
        Me.scrollBackGreen.Name = "scrollBackGreen"
        Me.scrollBackGreen.Size = New System.Drawing.Size(16, 16)
        Me.scrollBackGreen.TabIndex = 144
        Me.scrollBackGreen.Value = 1
        '
        'txtBackGreen
        '
        Me.txtBackGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackGreen.Location = New System.Drawing.Point(464, 136)
        Me.txtBackGreen.MaxLength = 3
        Me.txtBackGreen.Name = "txtBackGreen"
        Me.txtBackGreen.Size = New System.Drawing.Size(32, 20)
        Me.txtBackGreen.TabIndex = 143
        '
        'scrollBackRed
        '
        Me.scrollBackRed.LargeChange = 1
        Me.scrollBackRed.Location = New System.Drawing.Point(424, 136)
        Me.scrollBackRed.Maximum = 255
        Me.scrollBackRed.Name = "scrollBackRed"
        Me.scrollBackRed.Size = New System.Drawing.Size(16, 16)
        Me.scrollBackRed.TabIndex = 142
        Me.scrollBackRed.Value = 1
        '
        'txtBackRed
        '
        Me.txtBackRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBackRed.Location = New System.Drawing.Point(392, 136)
        Me.txtBackRed.MaxLength = 3
        Me.txtBackRed.Name = "txtBackRed"
        Me.txtBackRed.Size = New System.Drawing.Size(32, 20)
        Me.txtBackRed.TabIndex = 141
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(520, 112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 16)
        Me.Label19.TabIndex = 139
        Me.Label19.Text = "B"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(448, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 16)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "G"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(376, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 16)
        Me.Label17.TabIndex = 137
        Me.Label17.Text = "R"
        '
        'lblSampleColor
        '
        Me.lblSampleColor.BackColor = System.Drawing.Color.Transparent
        Me.lblSampleColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSampleColor.Location = New System.Drawing.Point(384, 176)
        Me.lblSampleColor.Name = "lblSampleColor"
        Me.lblSampleColor.Size = New System.Drawing.Size(200, 24)
        Me.lblSampleColor.TabIndex = 134
        Me.lblSampleColor.Text = "Sample Dialog"
        Me.lblSampleColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scrollForeBlue
        '
        Me.scrollForeBlue.LargeChange = 1
        Me.scrollForeBlue.Location = New System.Drawing.Point(568, 112)
        Me.scrollForeBlue.Maximum = 255
        Me.scrollForeBlue.Name = "scrollForeBlue"
        Me.scrollForeBlue.Size = New System.Drawing.Size(16, 16)
        Me.scrollForeBlue.TabIndex = 133
        '
        'txtForeBlue
        '
        Me.txtForeBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForeBlue.Location = New System.Drawing.Point(536, 112)
        Me.txtForeBlue.MaxLength = 3
        Me.txtForeBlue.Name = "txtForeBlue"
        Me.txtForeBlue.Size = New System.Drawing.Size(32, 20)
        Me.txtForeBlue.TabIndex = 132
        '
        'scrollForeGreen
        '
        Me.scrollForeGreen.LargeChange = 1
        Me.scrollForeGreen.Location = New System.Drawing.Point(496, 112)
        Me.scrollForeGreen.Maximum = 255
        Me.scrollForeGreen.Name = "scrollForeGreen"
        Me.scrollForeGreen.Size = New System.Drawing.Size(16, 16)
        Me.scrollForeGreen.TabIndex = 131
        Me.scrollForeGreen.Value = 1
        '
        'txtForeGreen
        '
        Me.txtForeGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForeGreen.Location = New System.Drawing.Point(464, 112)
        Me.txtForeGreen.MaxLength = 3
        Me.txtForeGreen.Name = "txtForeGreen"
        Me.txtForeGreen.Size = New System.Drawing.Size(32, 20)
        Me.txtForeGreen.TabIndex = 130
        '
        'scrollForeRed
        '
        Me.scrollForeRed.LargeChange = 1
        Me.scrollForeRed.Location = New System.Drawing.Point(424, 112)
        Me.scrollForeRed.Maximum = 255
        Me.scrollForeRed.Name = "scrollForeRed"
        Me.scrollForeRed.Size = New System.Drawing.Size(16, 16)
        Me.scrollForeRed.TabIndex = 129
        Me.scrollForeRed.Value = 1
        '
        'txtForeRed
        '
        Me.txtForeRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForeRed.Location = New System.Drawing.Point(392, 112)
        Me.txtForeRed.MaxLength = 3
        Me.txtForeRed.Name = "txtForeRed"
        Me.txtForeRed.Size = New System.Drawing.Size(32, 20)
        Me.txtForeRed.TabIndex = 128
        '
        'scrollSelectTile
        '
        Me.scrollSelectTile.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.scrollSelectTile.LargeChange = 1
        Me.scrollSelectTile.Location = New System.Drawing.Point(504, 256)
        Me.scrollSelectTile.Maximum = 17
        Me.scrollSelectTile.Name = "scrollSelectTile"
        Me.scrollSelectTile.Size = New System.Drawing.Size(16, 48)
        Me.scrollSelectTile.TabIndex = 121
        '
        'cboCancel
        '
        Me.cboCancel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCancel.Items.AddRange(New Object() {"0 - The 0 key. {48}", "1 - The 1 key. {49}", "2 - The 2 key. {50}", "3 - The 3 key. {51}", "4 - The 4 key. {52}", "5 - The 5 key. {53}", "6 - The 6 key. {54}", "7 - The 7 key. {55}", "8 - The 8 key. {56}", "9 - The 9 key. {57}", "A  - The A key. {65}", "Add - The add key. {107}", "B - The B key. {66}", "Back - The BACKSPACE key. {8}", "C - The C key. {67}", "Cancel - The CANCEL key. {3}", "Clear - The CLEAR key. {12}", "ControlKey - The CTRL key. {17}", "D - The D key. {68}", "Decimal - The decimal key. {110}", "Delete - The DEL key. {46}", "Divide - The divide key. {111}", "Down - The DOWN ARROW key. {40}", "E - The E key. {69}", "End - The END key. {35}", "Enter - The ENTER/RETURN key. {13}", "Escape - The ESC key. {27}", "F - The F key. {70}", "F1 - The F1 key. {112}", "F10 - The F10 key. {121}", "F11 - The F11 key. {122}", "F12 - The F12 key. {123}", "F13 - The F13 key. {124}", "F14 - The F14 key. {125}", "F15 - The F15 key. {126}", "F16 - The F16 key. {127}", "F17 - The F17 key. {128}", "F18 - The F18 key. {129}", "F19 - The F19 key. {130}", "F2 - The F2 key. {113}", "F20 - The F20 key. {131}", "F21 - The F21 key. {132}", "F22 - The F22 key. {133}", "F23 - The F23 key. {134}", "F24 - The F24 key. {135}", "F3 - The F3 key. {114}", "F4  -The F4 key. {115}", "F5 - The F5 key. {116}", "F6  -The F6 key. {117}", "F7  -The F7 key. {118}", "F8  -The F8 key. {119}", "F9 - The F9 key. {120}", "G - The G key. {71}", "H - The H key. {72}", "Home - The HOME key. {36}", "I - The I key. {73}", "Insert - The INS key. {45}", "J - The J key. {74}", "K - The K key.  {75}", "L - The L key. {76}", "LButton - The left mouse button.  {1}", "Left - The LEFT ARROW key.  {37}", "M - The M key. {77}", "MButton - The middle mouse button. {4}", "Menu - The ALT key. {18}", "Multiply - The multiply key. {106}", "N - The N key. {78}", "NumPad0 - The 0 key on the numeric keypad. {96}", "NumPad1 - The 1 key on the numeric keypad. {97}", "NumPad2 - The 2 key on the numeric keypad. {98}", "NumPad3 - The 3 key on the numeric keypad. {99}", "NumPad4  -The 4 key on the numeric keypad. {100}", "NumPad5  -The 5 key on the numeric keypad. {101}", "NumPad6  -The 6 key on the numeric keypad. {102}", "NumPad7 - The 7 key on the numeric keypad. {103}", "NumPad8 - The 8 key on the numeric keypad. {104}", "NumPad9 - The 9 key on the numeric keypad. {105}", "O - The O key. {79}", "P - The P key. {80}", "PageDown - The PAGE DOWN key. {34}", "PageUp - The PAGE UP key. {33}", "Q - The Q key. {81}", "R - The R key. {82}", "RButton - The right mouse button. {2}", "Right - The RIGHT ARROW key. {39}", "S - The S key. {83}", "Scroll - The SCROLL LOCK key. {145}", "Select - The SELECT key. {41}", "ShiftKey - The SHIFT key. {16}", "Space - The SPACEBAR key. {32}", "Subtract - The subtract key. {109}", "T - The T key. {84}", "Tab - The TAB key. {9}", "U - The U key. {85}", "Up - The UP ARROW key. {38}", "V - The V key. {86}", "W - The W key. {87}", "X - The X key. {88}", "Y - The Y key. {89}", "Z - The Z key. {90}"})
        Me.cboCancel.Location = New System.Drawing.Point(80, 304)
        Me.cboCancel.Name = "cboCancel"
        Me.cboCancel.Size = New System.Drawing.Size(250, 20)
        Me.cboCancel.TabIndex = 120
        '
        'cboAction
        '
        Me.cboAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAction.Items.AddRange(New Object() {"0 - The 0 key. {48}", "1 - The 1 key. {49}", "2 - The 2 key. {50}", "3 - The 3 key. {51}", "4 - The 4 key. {52}", "5 - The 5 key. {53}", "6 - The 6 key. {54}", "7 - The 7 key. {55}", "8 - The 8 key. {56}", "9 - The 9 key. {57}", "A  - The A key. {65}", "Add - The add key. {107}", "B - The B key. {66}", "Back - The BACKSPACE key. {8}", "C - The C key. {67}", "Cancel - The CANCEL key. {3}", "Clear - The CLEAR key. {12}", "ControlKey - The CTRL key. {17}", "D - The D key. {68}", "Decimal - The decimal key. {110}", "Delete - The DEL key. {46}", "Divide - The divide key. {111}", "Down - The DOWN ARROW key. {40}", "E - The E key. {69}", "End - The END key. {35}", "Enter - The ENTER/RETURN key. {13}", "Escape - The ESC key. {27}", "F - The F key. {70}", "F1 - The F1 key. {112}", "F10 - The F10 key. {121}", "F11 - The F11 key. {122}", "F12 - The F12 key. {123}", "F13 - The F13 key. {124}", "F14 - The F14 key. {125}", "F15 - The F15 key. {126}", "F16 - The F16 key. {127}", "F17 - The F17 key. {128}", "F18 - The F18 key. {129}", "F19 - The F19 key. {130}", "F2 - The F2 key. {113}", "F20 - The F20 key. {131}", "F21 - The F21 key. {132}", "F22 - The F22 key. {133}", "F23 - The F23 key. {134}", "F24 - The F24 key. {135}", "F3 - The F3 key. {114}", "F4  -The F4 key. {115}", "F5 - The F5 key. {116}", "F6  -The F6 key. {117}", "F7  -The F7 key. {118}", "F8  -The F8 key. {119}", "F9 - The F9 key. {120}", "G - The G key. {71}", "H - The H key. {72}", "Home - The HOME key. {36}", "I - The I key. {73}", "Insert - The INS key. {45}", "J - The J key. {74}", "K - The K key.  {75}", "L - The L key. {76}", "LButton - The left mouse button.  {1}", "Left - The LEFT ARROW key.  {37}", "M - The M key. {77}", "MButton - The middle mouse button. {4}", "Menu - The ALT key. {18}", "Multiply - The multiply key. {106}", "N - The N key. {78}", "NumPad0 - The 0 key on the numeric keypad. {96}", "NumPad1 - The 1 key on the numeric keypad. {97}", "NumPad2 - The 2 key on the numeric keypad. {98}", "NumPad3 - The 3 key on the numeric keypad. {99}", "NumPad4  -The 4 key on the numeric keypad. {100}", "NumPad5  -The 5 key on the numeric keypad. {101}", "NumPad6  -The 6 key on the numeric keypad. {102}", "NumPad7 - The 7 key on the numeric keypad. {103}", "NumPad8 - The 8 key on the numeric keypad. {104}", "NumPad9 - The 9 key on the numeric keypad. {105}", "O - The O key. {79}", "P - The P key. {80}", "PageDown - The PAGE DOWN key. {34}", "PageUp - The PAGE UP key. {33}", "Q - The Q key. {81}", "R - The R key. {82}", "RButton - The right mouse button. {2}", "Right - The RIGHT ARROW key. {39}", "S - The S key. {83}", "Scroll - The SCROLL LOCK key. {145}", "Select - The SELECT key. {41}", "ShiftKey - The SHIFT key. {16}", "Space - The SPACEBAR key. {32}", "Subtract - The subtract key. {109}", "T - The T key. {84}", "Tab - The TAB key. {9}", "U - The U key. {85}", "Up - The UP ARROW key. {38}", "V - The V key. {86}", "W - The W key. {87}", "X - The X key. {88}", "Y - The Y key. {89}", "Z - The Z key. {90}"})
        Me.cboAction.Location = New System.Drawing.Point(80, 272)
        Me.cboAction.Name = "cboAction"
        Me.cboAction.Size = New System.Drawing.Size(250, 20)
        Me.cboAction.TabIndex = 119
        '
        'cboSelect
        '
        Me.cboSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSelect.Items.AddRange(New Object() {"0 - The 0 key. {48}", "1 - The 1 key. {49}", "2 - The 2 key. {50}", "3 - The 3 key. {51}", "4 - The 4 key. {52}", "5 - The 5 key. {53}", "6 - The 6 key. {54}", "7 - The 7 key. {55}", "8 - The 8 key. {56}", "9 - The 9 key. {57}", "A  - The A key. {65}", "Add - The add key. {107}", "B - The B key. {66}", "Back - The BACKSPACE key. {8}", "C - The C key. {67}", "Cancel - The CANCEL key. {3}", "Clear - The CLEAR key. {12}", "ControlKey - The CTRL key. {17}", "D - The D key. {68}", "Decimal - The decimal key. {110}", "Delete - The DEL key. {46}", "Divide - The divide key. {111}", "Down - The DOWN ARROW key. {40}", "E - The E key. {69}", "End - The END key. {35}", "Enter - The ENTER/RETURN key. {13}", "Escape - The ESC key. {27}", "F - The F key. {70}", "F1 - The F1 key. {112}", "F10 - The F10 key. {121}", "F11 - The F11 key. {122}", "F12 - The F12 key. {123}", "F13 - The F13 key. {124}", "F14 - The F14 key. {125}", "F15 - The F15 key. {126}", "F16 - The F16 key. {127}", "F17 - The F17 key. {128}", "F18 - The F18 key. {129}", "F19 - The F19 key. {130}", "F2 - The F2 key. {113}", "F20 - The F20 key. {131}", "F21 - The F21 key. {132}", "F22 - The F22 key. {133}", "F23 - The F23 key. {134}", "F24 - The F24 key. {135}", "F3 - The F3 key. {114}", "F4  -The F4 key. {115}", "F5 - The F5 key. {116}", "F6  -The F6 key. {117}", "F7  -The F7 key. {118}", "F8  -The F8 key. {119}", "F9 - The F9 key. {120}", "G - The G key. {71}", "H - The H key. {72}", "Home - The HOME key. {36}", "I - The I key. {73}", "Insert - The INS key. {45}", "J - The J key. {74}", "K - The K key.  {75}", "L - The L key. {76}", "LButton - The left mouse button.  {1}", "Left - The LEFT ARROW key.  {37}", "M - The M key. {77}", "MButton - The middle mouse button. {4}", "Menu - The ALT key. {18}", "Multiply - The multiply key. {106}", "N - The N key. {78}", "NumPad0 - The 0 key on the numeric keypad. {96}", "NumPad1 - The 1 key on the numeric keypad. {97}", "NumPad2 - The 2 key on the numeric keypad. {98}", "NumPad3 - The 3 key on the numeric keypad. {99}", "NumPad4  -The 4 key on the numeric keypad. {100}", "NumPad5  -The 5 key on the numeric keypad. {101}", "NumPad6  -The 6 key on the numeric keypad. {102}", "NumPad7 - The 7 key on the numeric keypad. {103}", "NumPad8 - The 8 key on the numeric keypad. {104}", "NumPad9 - The 9 key on the numeric keypad. {105}", "O - The O key. {79}", "P - The P key. {80}", "PageDown - The PAGE DOWN key. {34}", "PageUp - The PAGE UP key. {33}", "Q - The Q key. {81}", "R - The R key. {82}", "RButton - The right mouse button. {2}", "Right - The RIGHT ARROW key. {39}", "S - The S key. {83}", "Scroll - The SCROLL LOCK key. {145}", "Select - The SELECT key. {41}", "ShiftKey - The SHIFT key. {16}", "Space - The SPACEBAR key. {32}", "Subtract - The subtract key. {109}", "T - The T key. {84}", "Tab - The TAB key. {9}", "U - The U key. {85}", "Up - The UP ARROW key. {38}", "V - The V key. {86}", "W - The W key. {87}", "X - The X key. {88}", "Y - The Y key. {89}", "Z - The Z key. {90}"})
        Me.cboSelect.Location = New System.Drawing.Point(80, 240)
        Me.cboSelect.Name = "cboSelect"
        Me.cboSelect.Size = New System.Drawing.Size(250, 20)
        Me.cboSelect.TabIndex = 118
        '
        'cboDown
        '
        Me.cboDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDown.Items.AddRange(New Object() {"0 - The 0 key. {48}", "1 - The 1 key. {49}", "2 - The 2 key. {50}", "3 - The 3 key. {51}", "4 - The 4 key. {52}", "5 - The 5 key. {53}", "6 - The 6 key. {54}", "7 - The 7 key. {55}", "8 - The 8 key. {56}", "9 - The 9 key. {57}", "A  - The A key. {65}", "Add - The add key. {107}", "B - The B key. {66}", "Back - The BACKSPACE key. {8}", "C - The C key. {67}", "Cancel - The CANCEL key. {3}", "Clear - The CLEAR key. {12}", "ControlKey - The CTRL key. {17}", "D - The D key. {68}", "Decimal - The decimal key. {110}", "Delete - The DEL key. {46}", "Divide - The divide key. {111}", "Down - The DOWN ARROW key. {40}", "E - The E key. {69}", "End - The END key. {35}", "Enter - The ENTER/RETURN key. {13}", "Escape - The ESC key. {27}", "F - The F key. {70}", "F1 - The F1 key. {112}", "F10 - The F10 key. {121}", "F11 - The F11 key. {122}", "F12 - The F12 key. {123}", "F13 - The F13 key. {124}", "F14 - The F14 key. {125}", "F15 - The F15 key. {126}", "F16 - The F16 key. {127}", "F17 - The F17 key. {128}", "F18 - The F18 key. {129}", "F19 - The F19 key. {130}", "F2 - The F2 key. {113}", "F20 - The F20 key. {131}", "F21 - The F21 key. {132}", "F22 - The F22 key. {133}", "F23 - The F23 key. {134}", "F24 - The F24 key. {135}", "F3 - The F3 key. {114}", "F4  -The F4 key. {115}", "F5 - The F5 key. {116}", "F6  -The F6 key. {117}", "F7  -The F7 key. {118}", "F8  -The F8 key. {119}", "F9 - The F9 key. {120}", "G - The G key. {71}", "H - The H key. {72}", "Home - The HOME key. {36}", "I - The I key. {73}", "Insert - The INS key. {45}", "J - The J key. {74}", "K - The K key.  {75}", "L - The L key. {76}", "LButton - The left mouse button.  {1}", "Left - The LEFT ARROW key.  {37}", "M - The M key. {77}", "MButton - The middle mouse button. {4}", "Menu - The ALT key. {18}", "Multiply - The multiply key. {106}", "N - The N key. {78}", "NumPad0 - The 0 key on the numeric keypad. {96}", "NumPad1 - The 1 key on the numeric keypad. {97}", "NumPad2 - The 2 key on the numeric keypad. {98}", "NumPad3 - The 3 key on the numeric keypad. {99}", "NumPad4  -The 4 key on the numeric keypad. {100}", "NumPad5  -The 5 key on the numeric keypad. {101}", "NumPad6  -The 6 key on the numeric keypad. {102}", "NumPad7 - The 7 key on the numeric keypad. {103}", "NumPad8 - The 8 key on the numeric keypad. {104}", "NumPad9 - The 9 key on the numeric keypad. {105}", "O - The O key. {79}", "P - The P key. {80}", "PageDown - The PAGE DOWN key. {34}", "PageUp - The PAGE UP key. {33}", "Q - The Q key. {81}", "R - The R key. {82}", "RButton - The right mouse button. {2}", "Right - The RIGHT ARROW key. {39}", "S - The S key. {83}", "Scroll - The SCROLL LOCK key. {145}", "Select - The SELECT key. {41}", "ShiftKey - The SHIFT key. {16}", "Space - The SPACEBAR key. {32}", "Subtract - The subtract key. {109}", "T - The T key. {84}", "Tab - The TAB key. {9}", "U - The U key. {85}", "Up - The UP ARROW key. {38}", "V - The V key. {86}", "W - The W key. {87}", "X - The X key. {88}", "Y - The Y key. {89}", "Z - The Z key. {90}"})
        Me.cboDown.Location = New System.Drawing.Point(80, 208)
        Me.cboDown.Name = "cboDown"
        Me.cboDown.Size = New System.Drawing.Size(250, 20)
        Me.cboDown.TabIndex = 117
        '
        'cboUp
        '
        Me.cboUp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUp.Items.AddRange(New Object() {"0 - The 0 key. {48}", "1 - The 1 key. {49}", "2 - The 2 key. {50}", "3 - The 3 key. {51}", "4 - The 4 key. {52}", "5 - The 5 key. {53}", "6 - The 6 key. {54}", "7 - The 7 key. {55}", "8 - The 8 key. {56}", "9 - The 9 key. {57}", "A  - The A key. {65}", "Add - The add key. {107}", "B - The B key. {66}", "Back - The BACKSPACE key. {8}", "C - The C key. {67}", "Cancel - The CANCEL key. {3}", "Clear - The CLEAR key. {12}", "ControlKey - The CTRL key. {17}", "D - The D key. {68}", "Decimal - The decimal key. {110}", "Delete - The DEL key. {46}", "Divide - The divide key. {111}", "Down - The DOWN ARROW key. {40}", "E - The E key. {69}", "End - The END key. {35}", "Enter - The ENTER/RETURN key. {13}", "Escape - The ESC key. {27}", "F - The F key. {70}", "F1 - The F1 key. {112}", "F10 - The F10 key. {121}", "F11 - The F11 key. {122}", "F12 - The F12 key. {123}", "F13 - The F13 key. {124}", "F14 - The F14 key. {125}", "F15 - The F15 key. {126}", "F16 - The F16 key. {127}", "F17 - The F17 key. {128}", "F18 - The F18 key. {129}", "F19 - The F19 key. {130}", "F2 - The F2 key. {113}", "F20 - The F20 key. {131}", "F21 - The F21 key. {132}", "F22 - The F22 key. {133}", "F23 - The F23 key. {134}", "F24 - The F24 key. {135}", "F3 - The F3 key. {114}", "F4  -The F4 key. {115}", "F5 - The F5 key. {116}", "F6  -The F6 key. {117}", "F7  -The F7 key. {118}", "F8  -The F8 key. {119}", "F9 - The F9 key. {120}", "G - The G key. {71}", "H - The H key. {72}", "Home - The HOME key. {36}", "I - The I key. {73}", "Insert - The INS key. {45}", "J - The J key. {74}", "K - The K key.  {75}", "L - The L key. {76}", "LButton - The left mouse button.  {1}", "Left - The LEFT ARROW key.  {37}", "M - The M key. {77}", "MButton - The middle mouse button. {4}", "Menu - The ALT key. {18}", "Multiply - The multiply key. {106}", "N - The N key. {78}", "NumPad0 - The 0 key on the numeric keypad. {96}", "NumPad1 - The 1 key on the numeric keypad. {97}", "NumPad2 - The 2 key on the numeric keypad. {98}", "NumPad3 - The 3 key on the numeric keypad. {99}", "NumPad4  -The 4 key on the numeric keypad. {100}", "NumPad5  -The 5 key on the numeric keypad. {101}", "NumPad6  -The 6 key on the numeric keypad. {102}", "NumPad7 - The 7 key on the numeric keypad. {103}", "NumPad8 - The 8 key on the numeric keypad. {104}", "NumPad9 - The 9 key on the numeric keypad. {105}", "O - The O key. {79}", "P - The P key. {80}", "PageDown - The PAGE DOWN key. {34}", "PageUp - The PAGE UP key. {33}", "Q - The Q key. {81}", "R - The R key. {82}", "RButton - The right mouse button. {2}", "Right - The RIGHT ARROW key. {39}", "S - The S key. {83}", "Scroll - The SCROLL LOCK key. {145}", "Select - The SELECT key. {41}", "ShiftKey - The SHIFT key. {16}", "Space - The SPACEBAR key. {32}", "Subtract - The subtract key. {109}", "T - The T key. {84}", "Tab - The TAB key. {9}", "U - The U key. {85}", "Up - The UP ARROW key. {38}", "V - The V key. {86}", "W - The W key. {87}", "X - The X key. {88}", "Y - The Y key. {89}", "Z - The Z key. {90}"})
        Me.cboUp.Location = New System.Drawing.Point(80, 176)
        Me.cboUp.Name = "cboUp"
        Me.cboUp.Size = New System.Drawing.Size(250, 20)
        Me.cboUp.TabIndex = 116
        '
        'cboLeft
        '
        Me.cboLeft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLeft.Items.AddRange(New Object() {"0 - The 0 key. {48}", "1 - The 1 key. {49}", "2 - The 2 key. {50}", "3 - The 3 key. {51}", "4 - The 4 key. {52}", "5 - The 5 key. {53}", "6 - The 6 key. {54}", "7 - The 7 key. {55}", "8 - The 8 key. {56}", "9 - The 9 key. {57}", "A  - The A key. {65}", "Add - The add key. {107}", "B - The B key. {66}", "Back - The BACKSPACE key. {8}", "C - The C key. {67}", "Cancel - The CANCEL key. {3}", "Clear - The CLEAR key. {12}", "ControlKey - The CTRL key. {17}", "D - The D key. {68}", "Decimal - The decimal key. {110}", "Delete - The DEL key. {46}", "Divide - The divide key. {111}", "Down - The DOWN ARROW key. {40}", "E - The E key. {69}", "End - The END key. {35}", "Enter - The ENTER/RETURN key. {13}", "Escape - The ESC key. {27}", "F - The F key. {70}", "F1 - The F1 key. {112}", "F10 - The F10 key. {121}", "F11 - The F11 key. {122}", "F12 - The F12 key. {123}", "F13 - The F13 key. {124}", "F14 - The F14 key. {125}", "F15 - The F15 key. {126}", "F16 - The F16 key. {127}", "F17 - The F17 key. {128}", "F18 - The F18 key. {129}", "F19 - The F19 key. {130}", "F2 - The F2 key. {113}", "F20 - The F20 key. {131}", "F21 - The F21 key. {132}", "F22 - The F22 key. {133}", "F23 - The F23 key. {134}", "F24 - The F24 key. {135}", "F3 - The F3 key. {114}", "F4  -The F4 key. {115}", "F5 - The F5 key. {116}", "F6  -The F6 key. {117}", "F7  -The F7 key. {118}", "F8  -The F8 key. {119}", "F9 - The F9 key. {120}", "G - The G key. {71}", "H - The H key. {72}", "Home - The HOME key. {36}", "I - The I key. {73}", "Insert - The INS key. {45}", "J - The J key. {74}", "K - The K key.  {75}", "L - The L key. {76}", "LButton - The left mouse button.  {1}", "Left - The LEFT ARROW key.  {37}", "M - The M key. {77}", "MButton - The middle mouse button. {4}", "Menu - The ALT key. {18}", "Multiply - The multiply key. {106}", "N - The N key. {78}", "NumPad0 - The 0 key on the numeric keypad. {96}", "NumPad1 - The 1 key on the numeric keypad. {97}", "NumPad2 - The 2 key on the numeric keypad. {98}", "NumPad3 - The 3 key on the numeric keypad. {99}", "NumPad4  -The 4 key on the numeric keypad. {100}", "NumPad5  -The 5 key on the numeric keypad. {101}", "NumPad6  -The 6 key on the numeric keypad. {102}", "NumPad7 - The 7 key on the numeric keypad. {103}", "NumPad8 - The 8 key on the numeric keypad. {104}", "NumPad9 - The 9 key on the numeric keypad. {105}", "O - The O key. {79}", "P - The P key. {80}", "PageDown - The PAGE DOWN key. {34}", "PageUp - The PAGE UP key. {33}", "Q - The Q key. {81}", "R - The R key. {82}", "RButton - The right mouse button. {2}", "Right - The RIGHT ARROW key. {39}", "S - The S key. {83}", "Scroll - The SCROLL LOCK key. {145}", "Select - The SELECT key. {41}", "ShiftKey - The SHIFT key. {16}", "Space - The SPACEBAR key. {32}", "Subtract - The subtract key. {109}", "T - The T key. {84}", "Tab - The TAB key. {9}", "U - The U key. {85}", "Up - The UP ARROW key. {38}", "V - The V key. {86}", "W - The W key. {87}", "X - The X key. {88}", "Y - The Y key. {89}", "Z - The Z key. {90}"})
        Me.cboLeft.Location = New System.Drawing.Point(80, 144)
        Me.cboLeft.Name = "cboLeft"
        Me.cboLeft.Size = New System.Drawing.Size(250, 20)
        Me.cboLeft.TabIndex = 115
        '
        'cboRight
        '
        Me.cboRight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRight.Items.AddRange(New Object() {"0 - The 0 key. {48}", "1 - The 1 key. {49}", "2 - The 2 key. {50}", "3 - The 3 key. {51}", "4 - The 4 key. {52}", "5 - The 5 key. {53}", "6 - The 6 key. {54}", "7 - The 7 key. {55}", "8 - The 8 key. {56}", "9 - The 9 key. {57}", "A  - The A key. {65}", "Add - The add key. {107}", "B - The B key. {66}", "Back - The BACKSPACE key. {8}", "C - The C key. {67}", "Cancel - The CANCEL key. {3}", "Clear - The CLEAR key. {12}", "ControlKey - The CTRL key. {17}", "D - The D key. {68}", "Decimal - The decimal key. {110}", "Delete - The DEL key. {46}", "Divide - The divide key. {111}", "Down - The DOWN ARROW key. {40}", "E - The E key. {69}", "End - The END key. {35}", "Enter - The ENTER/RETURN key. {13}", "Escape - The ESC key. {27}", "F - The F key. {70}", "F1 - The F1 key. {112}", "F10 - The F10 key. {121}", "F11 - The F11 key. {122}", "F12 - The F12 key. {123}", "F13 - The F13 key. {124}", "F14 - The F14 key. {125}", "F15 - The F15 key. {126}", "F16 - The F16 key. {127}", "F17 - The F17 key. {128}", "F18 - The F18 key. {129}", "F19 - The F19 key. {130}", "F2 - The F2 key. {113}", "F20 - The F20 key. {131}", "F21 - The F21 key. {132}", "F22 - The F22 key. {133}", "F23 - The F23 key. {134}", "F24 - The F24 key. {135}", "F3 - The F3 key. {114}", "F4  -The F4 key. {115}", "F5 - The F5 key. {116}", "F6  -The F6 key. {117}", "F7  -The F7 key. {118}", "F8  -The F8 key. {119}", "F9 - The F9 key. {120}", "G - The G key. {71}", "H - The H key. {72}", "Home - The HOME key. {36}", "I - The I key. {73}", "Insert - The INS key. {45}", "J - The J key. {74}", "K - The K key.  {75}", "L - The L key. {76}", "LButton - The left mouse button.  {1}", "Left - The LEFT ARROW key.  {37}", "M - The M key. {77}", "MButton - The middle mouse button. {4}", "Menu - The ALT key. {18}", "Multiply - The multiply key. {106}", "N - The N key. {78}", "NumPad0 - The 0 key on the numeric keypad. {96}", "NumPad1 - The 1 key on the numeric keypad. {97}", "NumPad2 - The 2 key on the numeric keypad. {98}", "NumPad3 - The 3 key on the numeric keypad. {99}", "NumPad4  -The 4 key on the numeric keypad. {100}", "NumPad5  -The 5 key on the numeric keypad. {101}", "NumPad6  -The 6 key on the numeric keypad. {102}", "NumPad7 - The 7 key on the numeric keypad. {103}", "NumPad8 - The 8 key on the numeric keypad. {104}", "NumPad9 - The 9 key on the numeric keypad. {105}", "O - The O key. {79}", "P - The P key. {80}", "PageDown - The PAGE DOWN key. {34}", "PageUp - The PAGE UP key. {33}", "Q - The Q key. {81}", "R - The R key. {82}", "RButton - The right mouse button. {2}", "Right - The RIGHT ARROW key. {39}", "S - The S key. {83}", "Scroll - The SCROLL LOCK key. {145}", "Select - The SELECT key. {41}", "ShiftKey - The SHIFT key. {16}", "Space - The SPACEBAR key. {32}", "Subtract - The subtract key. {109}", "T - The T key. {84}", "Tab - The TAB key. {9}", "U - The U key. {85}", "Up - The UP ARROW key. {38}", "V - The V key. {86}", "W - The W key. {87}", "X - The X key. {88}", "Y - The Y key. {89}", "Z - The Z key. {90}"})
        Me.cboRight.Location = New System.Drawing.Point(80, 112)
        Me.cboRight.Name = "cboRight"
        Me.cboRight.Size = New System.Drawing.Size(250, 20)
        Me.cboRight.TabIndex = 114
        '
        'chkDrawWallpaper
        '
        Me.chkDrawWallpaper.BackColor = System.Drawing.Color.Transparent
        Me.chkDrawWallpaper.Location = New System.Drawing.Point(424, 389)
        Me.chkDrawWallpaper.Name = "chkDrawWallpaper"
        Me.chkDrawWallpaper.Size = New System.Drawing.Size(128, 26)
        Me.chkDrawWallpaper.TabIndex = 111
        Me.chkDrawWallpaper.Text = "Draw Wallpaper"
        Me.chkDrawWallpaper.UseVisualStyleBackColor = False
        '
        'lblDefaults
        '
        Me.lblDefaults.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblDefaults.BackColor = System.Drawing.Color.Transparent
        Me.lblDefaults.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaults.Location = New System.Drawing.Point(24, 440)
        Me.lblDefaults.Name = "lblDefaults"
        Me.lblDefaults.Size = New System.Drawing.Size(112, 24)
        Me.lblDefaults.TabIndex = 109
        Me.lblDefaults.Text = "( Defaults )"
        Me.lblDefaults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkMusic
        '
        Me.chkMusic.BackColor = System.Drawing.Color.Transparent
        Me.chkMusic.Location = New System.Drawing.Point(215, 389)
        Me.chkMusic.Name = "chkMusic"
        Me.chkMusic.Size = New System.Drawing.Size(152, 26)
        Me.chkMusic.TabIndex = 108
        Me.chkMusic.Text = "Play Background Music"
        Me.chkMusic.UseVisualStyleBackColor = False
        '
        'chkSound
        '
        Me.chkSound.BackColor = System.Drawing.Color.Transparent
        Me.chkSound.Location = New System.Drawing.Point(32, 389)
        Me.chkSound.Name = "chkSound"
        Me.chkSound.Size = New System.Drawing.Size(152, 26)
        Me.chkSound.TabIndex = 107
        Me.chkSound.Text = "Play Sound Effects"
        Me.chkSound.UseVisualStyleBackColor = False
        '
        'imgTilePaper
        '
        Me.imgTilePaper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgTilePaper.Location = New System.Drawing.Point(448, 256)
        Me.imgTilePaper.Name = "imgTilePaper"
        Me.imgTilePaper.Size = New System.Drawing.Size(48, 48)
        Me.imgTilePaper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgTilePaper.TabIndex = 105
        Me.imgTilePaper.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(400, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(172, 17)
        Me.Label12.TabIndex = 104
        Me.Label12.Text = "Background Wallpaper"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(384, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(218, 17)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "Dialog Box Color (Fore/Back)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(16, 360)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 17)
        Me.Label10.TabIndex = 102
        Me.Label10.Text = "Game Options"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(24, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 17)
        Me.Label9.TabIndex = 101
        Me.Label9.Text = "Controls"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(4, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 24)
        Me.Label8.TabIndex = 98
        Me.Label8.Text = "Cancel:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(16, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 24)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Action:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(16, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 24)
        Me.Label6.TabIndex = 94
        Me.Label6.Text = "Select:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(16, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 24)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Down:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(16, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 24)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "Up:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(16, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 24)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Left:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(16, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 24)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Right:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOK
        '
        Me.lblOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblOK.BackColor = System.Drawing.Color.Transparent
        Me.lblOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOK.Location = New System.Drawing.Point(360, 440)
        Me.lblOK.Name = "lblOK"
        Me.lblOK.Size = New System.Drawing.Size(80, 24)
        Me.lblOK.TabIndex = 85
        Me.lblOK.Text = "( Ok )"
        Me.lblOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(464, 440)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 84
        Me.Label14.Text = "( Cancel )"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(213, 418)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(162, 9)
        Me.Label13.TabIndex = 150
        Me.Label13.Text = "*Turning off may speed up gameplay"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(422, 418)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(162, 9)
        Me.Label15.TabIndex = 151
        Me.Label15.Text = "*Turning off may speed up gameplay"
        '
        'frmOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(632, 488)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.imgTilePaper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboRight As System.Windows.Forms.ComboBox
    Friend WithEvents cboLeft As System.Windows.Forms.ComboBox
    Friend WithEvents cboUp As System.Windows.Forms.ComboBox
    Friend WithEvents cboDown As System.Windows.Forms.ComboBox
    Friend WithEvents cboAction As System.Windows.Forms.ComboBox
    Friend WithEvents cboCancel As System.Windows.Forms.ComboBox
    Friend WithEvents cboSelect As System.Windows.Forms.ComboBox
    Friend WithEvents imgTilePaper As System.Windows.Forms.PictureBox
    Friend WithEvents scrollSelectTile As System.Windows.Forms.VScrollBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chkMusic As System.Windows.Forms.CheckBox
    Friend WithEvents chkSound As System.Windows.Forms.CheckBox
    Friend WithEvents lblOK As System.Windows.Forms.Label
    Friend WithEvents txtBackBlue As System.Windows.Forms.TextBox
    Friend WithEvents txtBackGreen As System.Windows.Forms.TextBox
    Friend WithEvents txtBackRed As System.Windows.Forms.TextBox
    Friend WithEvents txtForeBlue As System.Windows.Forms.TextBox
    Friend WithEvents txtForeGreen As System.Windows.Forms.TextBox
    Friend WithEvents txtForeRed As System.Windows.Forms.TextBox
    Friend WithEvents scrollBackBlue As System.Windows.Forms.VScrollBar
    Friend WithEvents scrollBackGreen As System.Windows.Forms.VScrollBar
    Friend WithEvents scrollBackRed As System.Windows.Forms.VScrollBar
    Friend WithEvents scrollForeBlue As System.Windows.Forms.VScrollBar
    Friend WithEvents scrollForeGreen As System.Windows.Forms.VScrollBar
    Friend WithEvents scrollForeRed As System.Windows.Forms.VScrollBar
    Friend WithEvents chkDrawWallpaper As System.Windows.Forms.CheckBox
    Friend WithEvents lblDefaults As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblSampleColor As System.Windows.Forms.Label
End Class

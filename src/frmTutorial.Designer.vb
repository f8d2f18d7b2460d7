Partial Class frmTutorial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents picArmor3 As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor4 As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor2 As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblArmor4 As System.Windows.Forms.Label
    Friend WithEvents lblArmor3 As System.Windows.Forms.Label
    Friend WithEvents lblArmor2 As System.Windows.Forms.Label
    Friend WithEvents lblArmor1 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents picHelmet4 As System.Windows.Forms.PictureBox
    Friend WithEvents picHelmet3 As System.Windows.Forms.PictureBox
    Friend WithEvents picHelmet2 As System.Windows.Forms.PictureBox
    Friend WithEvents picHelmet1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHelmet4 As System.Windows.Forms.Label
    Friend WithEvents lblHelmet2 As System.Windows.Forms.Label
    Friend WithEvents lblHelmet3 As System.Windows.Forms.Label
    Friend WithEvents lblHelmet1 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblSeed = New System.Windows.Forms.Label()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.lblProzac = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblBerry = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.lblBlue = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.lblYellow = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.lblPurple = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.lblGreen = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.lblRed = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.picClaw1 = New System.Windows.Forms.PictureBox()
        Me.lblClaw1 = New System.Windows.Forms.Label()
        Me.picClaw2 = New System.Windows.Forms.PictureBox()
        Me.lblClaw2 = New System.Windows.Forms.Label()
        Me.picClaw3 = New System.Windows.Forms.PictureBox()
        Me.lblClaw3 = New System.Windows.Forms.Label()
        Me.picClaw4 = New System.Windows.Forms.PictureBox()
        Me.lblClaw4 = New System.Windows.Forms.Label()
        Me.picArmor1 = New System.Windows.Forms.PictureBox()
        Me.lblArmor1 = New System.Windows.Forms.Label()
        Me.picArmor2 = New System.Windows.Forms.PictureBox()
        Me.lblArmor2 = New System.Windows.Forms.Label()
        Me.picArmor3 = New System.Windows.Forms.PictureBox()
        Me.lblArmor3 = New System.Windows.Forms.Label()
        Me.picArmor4 = New System.Windows.Forms.PictureBox()
        Me.lblArmor4 = New System.Windows.Forms.Label()
        Me.picHelmet1 = New System.Windows.Forms.PictureBox()
        Me.lblHelmet1 = New System.Windows.Forms.Label()
        Me.picHelmet2 = New System.Windows.Forms.PictureBox()
        Me.lblHelmet2 = New System.Windows.Forms.Label()
        Me.picHelmet3 = New System.Windows.Forms.PictureBox()
        Me.lblHelmet3 = New System.Windows.Forms.Label()
        Me.picHelmet4 = New System.Windows.Forms.PictureBox()
        Me.lblHelmet4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblOK = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClaw1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClaw2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClaw3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClaw4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelmet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelmet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelmet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelmet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(784, 536)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.ForeColor = System.Drawing.Color.White
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(776, 507)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Controls"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(744, 464)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welcome, trainer!  Catch and raise fighting chickens, win the tournaments and earn the three medals that open the Castle Tournament." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrow keys:  walk" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Space:  talk to people, look at things, open chests, go through the door you face" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter or Esc:  the game menu (Esc also closes screens like this one)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F1 tutorial     F2 status     F3 select area     F4 world map" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F5 save     F7 load     F8 options" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The keys can be changed in Options."
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.PictureBox19)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.PictureBox28)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.PictureBox27)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.PictureBox18)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.ForeColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(776, 507)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Map"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(744, 64)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Talk to people and open chests (Space) for rubies and items.  In the fields wild chickens appear: capture them, or fight the aggressive ones first.  Inns heal your chickens for cash; tournament doors start fights.  Face a door and press Space:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(32, 96)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(76, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(680, 36)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Item shop:  seeds, prozacs and berries"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(32, 152)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 4
        Me.PictureBox19.TabStop = False
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(76, 152)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(680, 36)
        Me.Label55.TabIndex = 5
        Me.Label55.Text = "Equipment shop:  claws, armor and helmets"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox28
        '
        Me.PictureBox28.Location = New System.Drawing.Point(32, 208)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 6
        Me.PictureBox28.TabStop = False
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(76, 208)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(680, 36)
        Me.Label78.TabIndex = 7
        Me.Label78.Text = "Zoo:  pet store, breeding grounds, birth records, slaughterhouse, hospital"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox27
        '
        Me.PictureBox27.Location = New System.Drawing.Point(32, 264)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 8
        Me.PictureBox27.TabStop = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(76, 264)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(680, 36)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Change chicken door"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(32, 320)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(76, 320)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 11
        Me.PictureBox18.TabStop = False
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(120, 320)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(600, 36)
        Me.Label54.TabIndex = 12
        Me.Label54.Text = "Walls and objects like these block the way"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.lblSeed)
        Me.TabPage3.Controls.Add(Me.pic2)
        Me.TabPage3.Controls.Add(Me.lblProzac)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Controls.Add(Me.lblBerry)
        Me.TabPage3.Controls.Add(Me.PictureBox4)
        Me.TabPage3.Controls.Add(Me.lblBlue)
        Me.TabPage3.Controls.Add(Me.PictureBox6)
        Me.TabPage3.Controls.Add(Me.lblYellow)
        Me.TabPage3.Controls.Add(Me.PictureBox7)
        Me.TabPage3.Controls.Add(Me.lblPurple)
        Me.TabPage3.Controls.Add(Me.PictureBox8)
        Me.TabPage3.Controls.Add(Me.lblGreen)
        Me.TabPage3.Controls.Add(Me.PictureBox9)
        Me.TabPage3.Controls.Add(Me.lblRed)
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(776, 507)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Items"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(744, 48)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Seeds, prozacs and berries are sold at the item shop; potions are found in chests.  Use an item on a chicken in battle or from its status screen."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(32, 80)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'lblSeed
        '
        Me.lblSeed.Location = New System.Drawing.Point(76, 80)
        Me.lblSeed.Name = "lblSeed"
        Me.lblSeed.Size = New System.Drawing.Size(300, 36)
        Me.lblSeed.TabIndex = 15
        Me.lblSeed.Text = "Seed - $2:  +10 health"
        Me.lblSeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic2
        '
        Me.pic2.Location = New System.Drawing.Point(32, 136)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(36, 36)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 16
        Me.pic2.TabStop = False
        '
        'lblProzac
        '
        Me.lblProzac.Location = New System.Drawing.Point(76, 136)
        Me.lblProzac.Name = "lblProzac"
        Me.lblProzac.Size = New System.Drawing.Size(300, 36)
        Me.lblProzac.TabIndex = 17
        Me.lblProzac.Text = "Prozac - $5:  +10 skill"
        Me.lblProzac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(32, 192)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'lblBerry
        '
        Me.lblBerry.Location = New System.Drawing.Point(76, 192)
        Me.lblBerry.Name = "lblBerry"
        Me.lblBerry.Size = New System.Drawing.Size(300, 36)
        Me.lblBerry.TabIndex = 19
        Me.lblBerry.Text = "Berry - $15:  +25 health"
        Me.lblBerry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(32, 248)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 20
        Me.PictureBox4.TabStop = False
        '
        'lblBlue
        '
        Me.lblBlue.Location = New System.Drawing.Point(76, 248)
        Me.lblBlue.Name = "lblBlue"
        Me.lblBlue.Size = New System.Drawing.Size(300, 36)
        Me.lblBlue.TabIndex = 21
        Me.lblBlue.Text = "Blue potion:  +25 skill"
        Me.lblBlue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(400, 80)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 22
        Me.PictureBox6.TabStop = False
        '
        'lblYellow
        '
        Me.lblYellow.Location = New System.Drawing.Point(444, 80)
        Me.lblYellow.Name = "lblYellow"
        Me.lblYellow.Size = New System.Drawing.Size(320, 36)
        Me.lblYellow.TabIndex = 23
        Me.lblYellow.Text = "Yellow potion:  +50 health"
        Me.lblYellow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(400, 136)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 24
        Me.PictureBox7.TabStop = False
        '
        'lblPurple
        '
        Me.lblPurple.Location = New System.Drawing.Point(444, 136)
        Me.lblPurple.Name = "lblPurple"
        Me.lblPurple.Size = New System.Drawing.Size(320, 36)
        Me.lblPurple.TabIndex = 25
        Me.lblPurple.Text = "Purple potion:  +50 skill"
        Me.lblPurple.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(400, 192)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 26
        Me.PictureBox8.TabStop = False
        '
        'lblGreen
        '
        Me.lblGreen.Location = New System.Drawing.Point(444, 192)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.Size = New System.Drawing.Size(320, 36)
        Me.lblGreen.TabIndex = 27
        Me.lblGreen.Text = "Green potion:  full health"
        Me.lblGreen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(400, 248)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 28
        Me.PictureBox9.TabStop = False
        '
        'lblRed
        '
        Me.lblRed.Location = New System.Drawing.Point(444, 248)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(320, 36)
        Me.lblRed.TabIndex = 29
        Me.lblRed.Text = "Red potion:  full health and skill"
        Me.lblRed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.Label43)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.Label45)
        Me.TabPage4.Controls.Add(Me.Label47)
        Me.TabPage4.Controls.Add(Me.picClaw1)
        Me.TabPage4.Controls.Add(Me.lblClaw1)
        Me.TabPage4.Controls.Add(Me.picClaw2)
        Me.TabPage4.Controls.Add(Me.lblClaw2)
        Me.TabPage4.Controls.Add(Me.picClaw3)
        Me.TabPage4.Controls.Add(Me.lblClaw3)
        Me.TabPage4.Controls.Add(Me.picClaw4)
        Me.TabPage4.Controls.Add(Me.lblClaw4)
        Me.TabPage4.Controls.Add(Me.picArmor1)
        Me.TabPage4.Controls.Add(Me.lblArmor1)
        Me.TabPage4.Controls.Add(Me.picArmor2)
        Me.TabPage4.Controls.Add(Me.lblArmor2)
        Me.TabPage4.Controls.Add(Me.picArmor3)
        Me.TabPage4.Controls.Add(Me.lblArmor3)
        Me.TabPage4.Controls.Add(Me.picArmor4)
        Me.TabPage4.Controls.Add(Me.lblArmor4)
        Me.TabPage4.Controls.Add(Me.picHelmet1)
        Me.TabPage4.Controls.Add(Me.lblHelmet1)
        Me.TabPage4.Controls.Add(Me.picHelmet2)
        Me.TabPage4.Controls.Add(Me.lblHelmet2)
        Me.TabPage4.Controls.Add(Me.picHelmet3)
        Me.TabPage4.Controls.Add(Me.lblHelmet3)
        Me.TabPage4.Controls.Add(Me.picHelmet4)
        Me.TabPage4.Controls.Add(Me.lblHelmet4)
        Me.TabPage4.ForeColor = System.Drawing.Color.White
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(776, 507)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Equipment"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(16, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(744, 48)
        Me.Label43.TabIndex = 30
        Me.Label43.Text = "The equipment shop fits these to the chicken you choose.  Claws add damage, armor and helmets block it."
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(16, 80)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(240, 24)
        Me.Label44.TabIndex = 31
        Me.Label44.Text = "Claws"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(272, 80)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(240, 24)
        Me.Label45.TabIndex = 32
        Me.Label45.Text = "Armor"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(528, 80)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(240, 24)
        Me.Label47.TabIndex = 33
        Me.Label47.Text = "Helmets"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picClaw1
        '
        Me.picClaw1.Location = New System.Drawing.Point(16, 112)
        Me.picClaw1.Name = "picClaw1"
        Me.picClaw1.Size = New System.Drawing.Size(36, 36)
        Me.picClaw1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picClaw1.TabIndex = 34
        Me.picClaw1.TabStop = False
        '
        'lblClaw1
        '
        Me.lblClaw1.Location = New System.Drawing.Point(60, 112)
        Me.lblClaw1.Name = "lblClaw1"
        Me.lblClaw1.Size = New System.Drawing.Size(204, 36)
        Me.lblClaw1.TabIndex = 35
        Me.lblClaw1.Text = "Leather - $35:  1-4 damage"
        Me.lblClaw1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picClaw2
        '
        Me.picClaw2.Location = New System.Drawing.Point(16, 168)
        Me.picClaw2.Name = "picClaw2"
        Me.picClaw2.Size = New System.Drawing.Size(36, 36)
        Me.picClaw2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picClaw2.TabIndex = 36
        Me.picClaw2.TabStop = False
        '
        'lblClaw2
        '
        Me.lblClaw2.Location = New System.Drawing.Point(60, 168)
        Me.lblClaw2.Name = "lblClaw2"
        Me.lblClaw2.Size = New System.Drawing.Size(204, 36)
        Me.lblClaw2.TabIndex = 37
        Me.lblClaw2.Text = "Wooden - $100:  4-8 damage"
        Me.lblClaw2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picClaw3
        '
        Me.picClaw3.Location = New System.Drawing.Point(16, 224)
        Me.picClaw3.Name = "picClaw3"
        Me.picClaw3.Size = New System.Drawing.Size(36, 36)
        Me.picClaw3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picClaw3.TabIndex = 38
        Me.picClaw3.TabStop = False
        '
        'lblClaw3
        '
        Me.lblClaw3.Location = New System.Drawing.Point(60, 224)
        Me.lblClaw3.Name = "lblClaw3"
        Me.lblClaw3.Size = New System.Drawing.Size(204, 36)
        Me.lblClaw3.TabIndex = 39
        Me.lblClaw3.Text = "Iron - $350:  6-12 damage"
        Me.lblClaw3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picClaw4
        '
        Me.picClaw4.Location = New System.Drawing.Point(16, 280)
        Me.picClaw4.Name = "picClaw4"
        Me.picClaw4.Size = New System.Drawing.Size(36, 36)
        Me.picClaw4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picClaw4.TabIndex = 40
        Me.picClaw4.TabStop = False
        '
        'lblClaw4
        '
        Me.lblClaw4.Location = New System.Drawing.Point(60, 280)
        Me.lblClaw4.Name = "lblClaw4"
        Me.lblClaw4.Size = New System.Drawing.Size(204, 36)
        Me.lblClaw4.TabIndex = 41
        Me.lblClaw4.Text = "Mystic - $2000:  8-15 damage"
        Me.lblClaw4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picArmor1
        '
        Me.picArmor1.Location = New System.Drawing.Point(272, 112)
        Me.picArmor1.Name = "picArmor1"
        Me.picArmor1.Size = New System.Drawing.Size(36, 36)
        Me.picArmor1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArmor1.TabIndex = 42
        Me.picArmor1.TabStop = False
        '
        'lblArmor1
        '
        Me.lblArmor1.Location = New System.Drawing.Point(316, 112)
        Me.lblArmor1.Name = "lblArmor1"
        Me.lblArmor1.Size = New System.Drawing.Size(204, 36)
        Me.lblArmor1.TabIndex = 43
        Me.lblArmor1.Text = "Leather - $60:  blocks 1"
        Me.lblArmor1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picArmor2
        '
        Me.picArmor2.Location = New System.Drawing.Point(272, 168)
        Me.picArmor2.Name = "picArmor2"
        Me.picArmor2.Size = New System.Drawing.Size(36, 36)
        Me.picArmor2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArmor2.TabIndex = 44
        Me.picArmor2.TabStop = False
        '
        'lblArmor2
        '
        Me.lblArmor2.Location = New System.Drawing.Point(316, 168)
        Me.lblArmor2.Name = "lblArmor2"
        Me.lblArmor2.Size = New System.Drawing.Size(204, 36)
        Me.lblArmor2.TabIndex = 45
        Me.lblArmor2.Text = "Light - $200:  blocks 2"
        Me.lblArmor2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picArmor3
        '
        Me.picArmor3.Location = New System.Drawing.Point(272, 224)
        Me.picArmor3.Name = "picArmor3"
        Me.picArmor3.Size = New System.Drawing.Size(36, 36)
        Me.picArmor3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArmor3.TabIndex = 46
        Me.picArmor3.TabStop = False
        '
        'lblArmor3
        '
        Me.lblArmor3.Location = New System.Drawing.Point(316, 224)
        Me.lblArmor3.Name = "lblArmor3"
        Me.lblArmor3.Size = New System.Drawing.Size(204, 36)
        Me.lblArmor3.TabIndex = 47
        Me.lblArmor3.Text = "Full - $800:  blocks 5"
        Me.lblArmor3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picArmor4
        '
        Me.picArmor4.Location = New System.Drawing.Point(272, 280)
        Me.picArmor4.Name = "picArmor4"
        Me.picArmor4.Size = New System.Drawing.Size(36, 36)
        Me.picArmor4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArmor4.TabIndex = 48
        Me.picArmor4.TabStop = False
        '
        'lblArmor4
        '
        Me.lblArmor4.Location = New System.Drawing.Point(316, 280)
        Me.lblArmor4.Name = "lblArmor4"
        Me.lblArmor4.Size = New System.Drawing.Size(204, 36)
        Me.lblArmor4.TabIndex = 49
        Me.lblArmor4.Text = "Mystic - $3000:  blocks 8"
        Me.lblArmor4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picHelmet1
        '
        Me.picHelmet1.Location = New System.Drawing.Point(528, 112)
        Me.picHelmet1.Name = "picHelmet1"
        Me.picHelmet1.Size = New System.Drawing.Size(36, 36)
        Me.picHelmet1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHelmet1.TabIndex = 50
        Me.picHelmet1.TabStop = False
        '
        'lblHelmet1
        '
        Me.lblHelmet1.Location = New System.Drawing.Point(572, 112)
        Me.lblHelmet1.Name = "lblHelmet1"
        Me.lblHelmet1.Size = New System.Drawing.Size(204, 36)
        Me.lblHelmet1.TabIndex = 51
        Me.lblHelmet1.Text = "Leather - $15:  1 natural"
        Me.lblHelmet1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picHelmet2
        '
        Me.picHelmet2.Location = New System.Drawing.Point(528, 168)
        Me.picHelmet2.Name = "picHelmet2"
        Me.picHelmet2.Size = New System.Drawing.Size(36, 36)
        Me.picHelmet2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHelmet2.TabIndex = 52
        Me.picHelmet2.TabStop = False
        '
        'lblHelmet2
        '
        Me.lblHelmet2.Location = New System.Drawing.Point(572, 168)
        Me.lblHelmet2.Name = "lblHelmet2"
        Me.lblHelmet2.Size = New System.Drawing.Size(204, 36)
        Me.lblHelmet2.TabIndex = 53
        Me.lblHelmet2.Text = "Wooden - $80:  2 natural"
        Me.lblHelmet2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picHelmet3
        '
        Me.picHelmet3.Location = New System.Drawing.Point(528, 224)
        Me.picHelmet3.Name = "picHelmet3"
        Me.picHelmet3.Size = New System.Drawing.Size(36, 36)
        Me.picHelmet3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHelmet3.TabIndex = 54
        Me.picHelmet3.TabStop = False
        '
        'lblHelmet3
        '
        Me.lblHelmet3.Location = New System.Drawing.Point(572, 224)
        Me.lblHelmet3.Name = "lblHelmet3"
        Me.lblHelmet3.Size = New System.Drawing.Size(204, 36)
        Me.lblHelmet3.TabIndex = 55
        Me.lblHelmet3.Text = "Light - $250:  3 natural"
        Me.lblHelmet3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picHelmet4
        '
        Me.picHelmet4.Location = New System.Drawing.Point(528, 280)
        Me.picHelmet4.Name = "picHelmet4"
        Me.picHelmet4.Size = New System.Drawing.Size(36, 36)
        Me.picHelmet4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHelmet4.TabIndex = 56
        Me.picHelmet4.TabStop = False
        '
        'lblHelmet4
        '
        Me.lblHelmet4.Location = New System.Drawing.Point(572, 280)
        Me.lblHelmet4.Name = "lblHelmet4"
        Me.lblHelmet4.Size = New System.Drawing.Size(204, 36)
        Me.lblHelmet4.TabIndex = 57
        Me.lblHelmet4.Text = "Mystic - $1000:  5 natural"
        Me.lblHelmet4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.Label14)
        Me.TabPage5.Controls.Add(Me.PictureBox10)
        Me.TabPage5.Controls.Add(Me.Label15)
        Me.TabPage5.Controls.Add(Me.PictureBox11)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.PictureBox12)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me.PictureBox13)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.PictureBox14)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.PictureBox15)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.PictureBox16)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.PictureBox17)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.ForeColor = System.Drawing.Color.White
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(776, 507)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Chickens"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(744, 48)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "There are eight kinds of chicken.  Each has three skills, paid for with skill points:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(16, 80)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 59
        Me.PictureBox10.TabStop = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(80, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(312, 48)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "Sky - jumps far:  Jump, Dodge, Counter"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(16, 144)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 61
        Me.PictureBox11.TabStop = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(80, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(312, 48)
        Me.Label16.TabIndex = 62
        Me.Label16.Text = "Arctic - freezes foes:  Snow Ball, Freeze, Glacier"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(16, 208)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 63
        Me.PictureBox12.TabStop = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(80, 208)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(312, 48)
        Me.Label17.TabIndex = 64
        Me.Label17.Text = "Aqua - defensive:  Focus, Flood, Regenerate"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(16, 272)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 65
        Me.PictureBox13.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(80, 272)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(312, 48)
        Me.Label18.TabIndex = 66
        Me.Label18.Text = "Earth - tough and slow:  Bury, Drain, Wind"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(400, 80)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 67
        Me.PictureBox14.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(464, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(312, 48)
        Me.Label19.TabIndex = 68
        Me.Label19.Text = "Dark - agile killers:  Hide, Sneak, Mirror"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(400, 144)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 69
        Me.PictureBox15.TabStop = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(464, 144)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(312, 48)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Demon - fast, low defense:  Fireball, Frenzy, Flare"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(400, 208)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 71
        Me.PictureBox16.TabStop = False
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(464, 208)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(312, 48)
        Me.Label21.TabIndex = 72
        Me.Label21.Text = "Rainbow - random skills, new each battle"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(400, 272)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 73
        Me.PictureBox17.TabStop = False
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(464, 272)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(312, 48)
        Me.Label22.TabIndex = 74
        Me.Label22.Text = "Robotic - strong, very slow, no items:  Might, Protect, Haste"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.Label67)
        Me.TabPage6.Controls.Add(Me.PictureBox25)
        Me.TabPage6.Controls.Add(Me.Label68)
        Me.TabPage6.Controls.Add(Me.PictureBox24)
        Me.TabPage6.Controls.Add(Me.Label69)
        Me.TabPage6.Controls.Add(Me.PictureBox23)
        Me.TabPage6.Controls.Add(Me.Label70)
        Me.TabPage6.Controls.Add(Me.PictureBox26)
        Me.TabPage6.Controls.Add(Me.Label71)
        Me.TabPage6.Controls.Add(Me.PictureBox22)
        Me.TabPage6.Controls.Add(Me.Label72)
        Me.TabPage6.Controls.Add(Me.PictureBox21)
        Me.TabPage6.Controls.Add(Me.Label73)
        Me.TabPage6.Controls.Add(Me.PictureBox20)
        Me.TabPage6.Controls.Add(Me.Label74)
        Me.TabPage6.Controls.Add(Me.Label75)
        Me.TabPage6.ForeColor = System.Drawing.Color.White
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(776, 507)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Trainers"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(16, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(744, 48)
        Me.Label67.TabIndex = 75
        Me.Label67.Text = "You play Frank; in the arcade you may pick any trainer.  A trainer gives three abilities to its chickens:"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(16, 72)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 76
        Me.PictureBox25.TabStop = False
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(80, 72)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(312, 48)
        Me.Label68.TabIndex = 77
        Me.Label68.Text = "Frank:  Nature, Skill, Command"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(16, 132)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 78
        Me.PictureBox24.TabStop = False
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(80, 132)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(312, 48)
        Me.Label69.TabIndex = 79
        Me.Label69.Text = "Ryu:  Haste, Training, Bribe"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(16, 192)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 80
        Me.PictureBox23.TabStop = False
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(80, 192)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(312, 48)
        Me.Label70.TabIndex = 81
        Me.Label70.Text = "Marlee:  Protect, Tonic, Command"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(16, 252)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 82
        Me.PictureBox26.TabStop = False
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(80, 252)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(312, 48)
        Me.Label71.TabIndex = 83
        Me.Label71.Text = "Nina:  Nature, Training, Protect"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(400, 72)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 84
        Me.PictureBox22.TabStop = False
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(464, 72)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(312, 48)
        Me.Label72.TabIndex = 85
        Me.Label72.Text = "Jo:  Protect, Might, Command"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(400, 132)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 86
        Me.PictureBox21.TabStop = False
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(464, 132)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(312, 48)
        Me.Label73.TabIndex = 87
        Me.Label73.Text = "Paula:  Nature, Training, Bribe"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(400, 192)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 88
        Me.PictureBox20.TabStop = False
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(464, 192)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(312, 48)
        Me.Label74.TabIndex = 89
        Me.Label74.Text = "Kan:  Luck, Training, Command"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(16, 320)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(744, 168)
        Me.Label75.TabIndex = 90
        Me.Label75.Text = "Nature:  resists the elements      Skill:  skills cost 10% less" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Command:  extra behavior at the start      Haste:  10% more speed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Training:  10% more experience      Bribe:  20% more tournament cash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Protect:  +1 defense      Tonic:  items heal 50% more" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Might:  +0-2 damage      Luck:  10% more luck"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.ForeColor = System.Drawing.Color.White
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(776, 507)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Tournaments"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(744, 464)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "Tournament doors lead to fights for cash and experience.  In battle choose Attack, Defend, Skill, Item or Forfeit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A chicken with no health left dies; revive it at the zoo hospital." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Three medals open the Castle Tournament:  the Medal of Wisdom in the River Tournament, the Medal of Faith in the Volcano Tournament and the Medal of Power in the Plains Tournament.  Talk to a Judge (Space) to fight for a medal once you have won enough fights (one Judge asks for 35); your wins are on the status screen (F2)."
        '
        'lblOK
        '
        Me.lblOK.BackColor = System.Drawing.Color.Transparent
        Me.lblOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOK.ForeColor = System.Drawing.Color.White
        Me.lblOK.Location = New System.Drawing.Point(8, 552)
        Me.lblOK.Name = "lblOK"
        Me.lblOK.Size = New System.Drawing.Size(784, 40)
        Me.lblOK.TabIndex = 1
        Me.lblOK.Text = "( Ok )"
        Me.lblOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmTutorial
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.lblOK)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmTutorial"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tutorial"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClaw1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClaw2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClaw3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClaw4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelmet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelmet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelmet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelmet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

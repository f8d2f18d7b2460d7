<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectArea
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectArea))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lblOk = New System.Windows.Forms.Label()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblDifficulty = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblPopulation = New System.Windows.Forms.Label()
        Me.picArea = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.pic8 = New System.Windows.Forms.PictureBox()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.pic11 = New System.Windows.Forms.PictureBox()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.pic10 = New System.Windows.Forms.PictureBox()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.pic9 = New System.Windows.Forms.PictureBox()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.pic7 = New System.Windows.Forms.PictureBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.pic5 = New System.Windows.Forms.PictureBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.pic6 = New System.Windows.Forms.PictureBox()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.pic12 = New System.Windows.Forms.PictureBox()
        Me.pic4 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.picArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.lbl3)
        Me.Panel1.Controls.Add(Me.lblOk)
        Me.Panel1.Controls.Add(Me.lblText)
        Me.Panel1.Controls.Add(Me.lblDifficulty)
        Me.Panel1.Controls.Add(Me.lblType)
        Me.Panel1.Controls.Add(Me.lblPopulation)
        Me.Panel1.Controls.Add(Me.picArea)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.lblClose)
        Me.Panel1.Controls.Add(Me.lbl8)
        Me.Panel1.Controls.Add(Me.pic8)
        Me.Panel1.Controls.Add(Me.lbl11)
        Me.Panel1.Controls.Add(Me.pic11)
        Me.Panel1.Controls.Add(Me.lbl10)
        Me.Panel1.Controls.Add(Me.pic10)
        Me.Panel1.Controls.Add(Me.lbl4)
        Me.Panel1.Controls.Add(Me.pic3)
        Me.Panel1.Controls.Add(Me.lbl9)
        Me.Panel1.Controls.Add(Me.pic9)
        Me.Panel1.Controls.Add(Me.lbl7)
        Me.Panel1.Controls.Add(Me.pic7)
        Me.Panel1.Controls.Add(Me.lbl1)
        Me.Panel1.Controls.Add(Me.pic1)
        Me.Panel1.Controls.Add(Me.lbl5)
        Me.Panel1.Controls.Add(Me.pic5)
        Me.Panel1.Controls.Add(Me.lbl2)
        Me.Panel1.Controls.Add(Me.pic2)
        Me.Panel1.Controls.Add(Me.lbl6)
        Me.Panel1.Controls.Add(Me.pic6)
        Me.Panel1.Controls.Add(Me.lbl12)
        Me.Panel1.Controls.Add(Me.pic12)
        Me.Panel1.Controls.Add(Me.pic4)
        Me.Panel1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 600)
        Me.Panel1.TabIndex = 19
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.Transparent
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl3.Location = New System.Drawing.Point(672, 200)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(96, 16)
        Me.lbl3.TabIndex = 29
        Me.lbl3.Text = "River"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl3.Visible = False
        '
        'lblOk
        '
        Me.lblOk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblOk.BackColor = System.Drawing.Color.Transparent
        Me.lblOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOk.ForeColor = System.Drawing.Color.Black
        Me.lblOk.Location = New System.Drawing.Point(32, 512)
        Me.lblOk.Name = "lblOk"
        Me.lblOk.Size = New System.Drawing.Size(80, 24)
        Me.lblOk.TabIndex = 83
        Me.lblOk.Text = "( Ok )"
        Me.lblOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblText
        '
        Me.lblText.BackColor = System.Drawing.Color.Transparent
        Me.lblText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.ForeColor = System.Drawing.Color.Black
        Me.lblText.Location = New System.Drawing.Point(24, 440)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(320, 56)
        Me.lblText.TabIndex = 82
        '
        'lblDifficulty
        '
        Me.lblDifficulty.BackColor = System.Drawing.Color.Transparent
        Me.lblDifficulty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDifficulty.ForeColor = System.Drawing.Color.Black
        Me.lblDifficulty.Location = New System.Drawing.Point(24, 416)
        Me.lblDifficulty.Name = "lblDifficulty"
        Me.lblDifficulty.Size = New System.Drawing.Size(320, 16)
        Me.lblDifficulty.TabIndex = 81
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.Color.Transparent
        Me.lblType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.Black
        Me.lblType.Location = New System.Drawing.Point(24, 392)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(320, 16)
        Me.lblType.TabIndex = 80
        '
        'lblPopulation
        '
        Me.lblPopulation.BackColor = System.Drawing.Color.Transparent
        Me.lblPopulation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPopulation.ForeColor = System.Drawing.Color.Black
        Me.lblPopulation.Location = New System.Drawing.Point(24, 368)
        Me.lblPopulation.Name = "lblPopulation"
        Me.lblPopulation.Size = New System.Drawing.Size(320, 16)
        Me.lblPopulation.TabIndex = 79
        '
        'picArea
        '
        Me.picArea.BackColor = System.Drawing.Color.Transparent
        Me.picArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picArea.Location = New System.Drawing.Point(32, 288)
        Me.picArea.Name = "picArea"
        Me.picArea.Size = New System.Drawing.Size(64, 64)
        Me.picArea.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArea.TabIndex = 78
        Me.picArea.TabStop = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(112, 304)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(248, 48)
        Me.Label13.TabIndex = 77
        Me.Label13.Text = "<--- You have selected that you will travel to this Area."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(0, 552)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(800, 48)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "Select An Area To Travel"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Crimson
        Me.lblTitle.Location = New System.Drawing.Point(416, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(352, 64)
        Me.lblTitle.TabIndex = 75
        Me.lblTitle.Text = "Select Area"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(16, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(352, 244)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = resources.GetString("Label16.Text")
        '
        'lblClose
        '
        Me.lblClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblClose.BackColor = System.Drawing.Color.Transparent
        Me.lblClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.ForeColor = System.Drawing.Color.Black
        Me.lblClose.Location = New System.Drawing.Point(256, 512)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(112, 24)
        Me.lblClose.TabIndex = 69
        Me.lblClose.Text = "( Cancel )"
        Me.lblClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.Color.Transparent
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl8.Location = New System.Drawing.Point(544, 408)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(96, 16)
        Me.lbl8.TabIndex = 53
        Me.lbl8.Text = "Mines"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl8.Visible = False
        '
        'pic8
        '
        Me.pic8.BackColor = System.Drawing.Color.Transparent
        Me.pic8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic8.Image = CType(resources.GetObject("pic8.Image"), System.Drawing.Image)
        Me.pic8.Location = New System.Drawing.Point(544, 328)
        Me.pic8.Name = "pic8"
        Me.pic8.Size = New System.Drawing.Size(90, 80)
        Me.pic8.TabIndex = 52
        Me.pic8.TabStop = False
        Me.pic8.Visible = False
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.Transparent
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl11.Location = New System.Drawing.Point(544, 510)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(96, 16)
        Me.lbl11.TabIndex = 51
        Me.lbl11.Text = "Volcano"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl11.Visible = False
        '
        'pic11
        '
        Me.pic11.BackColor = System.Drawing.Color.Transparent
        Me.pic11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic11.Image = CType(resources.GetObject("pic11.Image"), System.Drawing.Image)
        Me.pic11.Location = New System.Drawing.Point(545, 430)
        Me.pic11.Name = "pic11"
        Me.pic11.Size = New System.Drawing.Size(90, 77)
        Me.pic11.TabIndex = 50
        Me.pic11.TabStop = False
        Me.pic11.Visible = False
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.Transparent
        Me.lbl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl10.Location = New System.Drawing.Point(416, 510)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(96, 16)
        Me.lbl10.TabIndex = 49
        Me.lbl10.Text = "Mountains"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl10.Visible = False
        '
        'pic10
        '
        Me.pic10.BackColor = System.Drawing.Color.Transparent
        Me.pic10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic10.Image = CType(resources.GetObject("pic10.Image"), System.Drawing.Image)
        Me.pic10.Location = New System.Drawing.Point(416, 430)
        Me.pic10.Name = "pic10"
        Me.pic10.Size = New System.Drawing.Size(90, 77)
        Me.pic10.TabIndex = 48
        Me.pic10.TabStop = False
        Me.pic10.Visible = False
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.Transparent
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl4.Location = New System.Drawing.Point(416, 304)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(96, 16)
        Me.lbl4.TabIndex = 47
        Me.lbl4.Text = "Plains"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl4.Visible = False
        '
        'pic3
        '
        Me.pic3.BackColor = System.Drawing.Color.Transparent
        Me.pic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic3.Image = CType(resources.GetObject("pic3.Image"), System.Drawing.Image)
        Me.pic3.Location = New System.Drawing.Point(672, 120)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(90, 77)
        Me.pic3.TabIndex = 46
        Me.pic3.TabStop = False
        Me.pic3.Visible = False
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.Color.Transparent
        Me.lbl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl9.Location = New System.Drawing.Point(672, 408)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(96, 16)
        Me.lbl9.TabIndex = 45
        Me.lbl9.Text = "Swamp"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl9.Visible = False
        '
        'pic9
        '
        Me.pic9.BackColor = System.Drawing.Color.Transparent
        Me.pic9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic9.Image = CType(resources.GetObject("pic9.Image"), System.Drawing.Image)
        Me.pic9.Location = New System.Drawing.Point(672, 328)
        Me.pic9.Name = "pic9"
        Me.pic9.Size = New System.Drawing.Size(90, 80)
        Me.pic9.TabIndex = 44
        Me.pic9.TabStop = False
        Me.pic9.Visible = False
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.Color.Transparent
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl7.Location = New System.Drawing.Point(416, 406)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(96, 16)
        Me.lbl7.TabIndex = 43
        Me.lbl7.Text = "Forest"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl7.Visible = False
        '
        'pic7
        '
        Me.pic7.BackColor = System.Drawing.Color.Transparent
        Me.pic7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic7.Image = CType(resources.GetObject("pic7.Image"), System.Drawing.Image)
        Me.pic7.Location = New System.Drawing.Point(416, 326)
        Me.pic7.Name = "pic7"
        Me.pic7.Size = New System.Drawing.Size(90, 82)
        Me.pic7.TabIndex = 42
        Me.pic7.TabStop = False
        Me.pic7.Visible = False
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl1.Location = New System.Drawing.Point(416, 200)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(96, 16)
        Me.lbl1.TabIndex = 41
        Me.lbl1.Text = "Crossroads"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.Color.Transparent
        Me.pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic1.Image = CType(resources.GetObject("pic1.Image"), System.Drawing.Image)
        Me.pic1.Location = New System.Drawing.Point(416, 120)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(90, 77)
        Me.pic1.TabIndex = 40
        Me.pic1.TabStop = False
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.Transparent
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl5.Location = New System.Drawing.Point(544, 304)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(96, 16)
        Me.lbl5.TabIndex = 39
        Me.lbl5.Text = "Arctic"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl5.Visible = False
        '
        'pic5
        '
        Me.pic5.BackColor = System.Drawing.Color.Transparent
        Me.pic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic5.Image = CType(resources.GetObject("pic5.Image"), System.Drawing.Image)
        Me.pic5.Location = New System.Drawing.Point(545, 224)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(90, 77)
        Me.pic5.TabIndex = 38
        Me.pic5.TabStop = False
        Me.pic5.Visible = False
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl2.Location = New System.Drawing.Point(544, 200)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(96, 16)
        Me.lbl2.TabIndex = 37
        Me.lbl2.Text = "Desert"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl2.Visible = False
        '
        'pic2
        '
        Me.pic2.BackColor = System.Drawing.Color.Transparent
        Me.pic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic2.Image = CType(resources.GetObject("pic2.Image"), System.Drawing.Image)
        Me.pic2.Location = New System.Drawing.Point(544, 120)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(90, 77)
        Me.pic2.TabIndex = 36
        Me.pic2.TabStop = False
        Me.pic2.Visible = False
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.Transparent
        Me.lbl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl6.Location = New System.Drawing.Point(672, 304)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(96, 16)
        Me.lbl6.TabIndex = 35
        Me.lbl6.Text = "Islands"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl6.Visible = False
        '
        'pic6
        '
        Me.pic6.BackColor = System.Drawing.Color.Transparent
        Me.pic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic6.Image = CType(resources.GetObject("pic6.Image"), System.Drawing.Image)
        Me.pic6.Location = New System.Drawing.Point(672, 224)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(90, 77)
        Me.pic6.TabIndex = 34
        Me.pic6.TabStop = False
        Me.pic6.Visible = False
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.Transparent
        Me.lbl12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl12.Location = New System.Drawing.Point(672, 512)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(96, 16)
        Me.lbl12.TabIndex = 33
        Me.lbl12.Text = "Castle"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl12.Visible = False
        '
        'pic12
        '
        Me.pic12.BackColor = System.Drawing.Color.Transparent
        Me.pic12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic12.Image = CType(resources.GetObject("pic12.Image"), System.Drawing.Image)
        Me.pic12.Location = New System.Drawing.Point(672, 432)
        Me.pic12.Name = "pic12"
        Me.pic12.Size = New System.Drawing.Size(90, 75)
        Me.pic12.TabIndex = 32
        Me.pic12.TabStop = False
        Me.pic12.Visible = False
        '
        'pic4
        '
        Me.pic4.BackColor = System.Drawing.Color.Transparent
        Me.pic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic4.Image = CType(resources.GetObject("pic4.Image"), System.Drawing.Image)
        Me.pic4.Location = New System.Drawing.Point(416, 224)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(90, 77)
        Me.pic4.TabIndex = 21
        Me.pic4.TabStop = False
        Me.pic4.Visible = False
        '
        'frmSelectArea
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSelectArea"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        CType(Me.picArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents picArea As System.Windows.Forms.PictureBox
    Friend WithEvents lblOk As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblDifficulty As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblPopulation As System.Windows.Forms.Label
    Friend WithEvents lblClose As System.Windows.Forms.Label
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents pic9 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents pic12 As System.Windows.Forms.PictureBox
End Class

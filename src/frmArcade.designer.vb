Partial Class frmArcade
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblOk As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblCancel As System.Windows.Forms.Label
    Friend WithEvents lblLoad As System.Windows.Forms.Label
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft24 As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight4 As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowLeft3 As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight3 As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowLeft2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTrainer As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken As System.Windows.Forms.PictureBox
    Friend WithEvents picBattleArena As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents picChicken2 As System.Windows.Forms.PictureBox
    Friend WithEvents cboRank As System.Windows.Forms.ComboBox
    Friend WithEvents cboItems As System.Windows.Forms.ComboBox
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents cboEquipment As System.Windows.Forms.ComboBox
    Friend WithEvents lnkRandom1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRandom2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRandom3 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkRandom4 As System.Windows.Forms.LinkLabel
    Friend WithEvents cboRank2 As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.linkRandom4 = New System.Windows.Forms.LinkLabel
        Me.lnkRandom3 = New System.Windows.Forms.LinkLabel
        Me.lnkRandom2 = New System.Windows.Forms.LinkLabel
        Me.cboRank2 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cboRank = New System.Windows.Forms.ComboBox
        Me.lblLoad = New System.Windows.Forms.Label
        Me.lblSave = New System.Windows.Forms.Label
        Me.picTileArrowLeft24 = New System.Windows.Forms.PictureBox
        Me.picTileArrowRight4 = New System.Windows.Forms.PictureBox
        Me.picTrainer = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboEquipment = New System.Windows.Forms.ComboBox
        Me.cboItems = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.cboType = New System.Windows.Forms.ComboBox
        Me.picTileArrowLeft3 = New System.Windows.Forms.PictureBox
        Me.picTileArrowRight3 = New System.Windows.Forms.PictureBox
        Me.picTileArrowLeft2 = New System.Windows.Forms.PictureBox
        Me.picTileArrowRight2 = New System.Windows.Forms.PictureBox
        Me.picChicken2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.picTileArrowLeft = New System.Windows.Forms.PictureBox
        Me.picTileArrowRight = New System.Windows.Forms.PictureBox
        Me.picChicken = New System.Windows.Forms.PictureBox
        Me.picBattleArena = New System.Windows.Forms.PictureBox
        Me.lblCancel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblOk = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lnkRandom1 = New System.Windows.Forms.LinkLabel
        Me.Panel1.SuspendLayout()
        CType(Me.picTileArrowLeft24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTrainer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowLeft3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowLeft2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBattleArena, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.CausesValidation = False
        Me.Panel1.Controls.Add(Me.linkRandom4)
        Me.Panel1.Controls.Add(Me.lnkRandom3)
        Me.Panel1.Controls.Add(Me.lnkRandom2)
        Me.Panel1.Controls.Add(Me.cboRank2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.cboRank)
        Me.Panel1.Controls.Add(Me.lblLoad)
        Me.Panel1.Controls.Add(Me.lblSave)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft24)
        Me.Panel1.Controls.Add(Me.picTileArrowRight4)
        Me.Panel1.Controls.Add(Me.picTrainer)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cboEquipment)
        Me.Panel1.Controls.Add(Me.cboItems)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.cboType)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft3)
        Me.Panel1.Controls.Add(Me.picTileArrowRight3)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft2)
        Me.Panel1.Controls.Add(Me.picTileArrowRight2)
        Me.Panel1.Controls.Add(Me.picChicken2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft)
        Me.Panel1.Controls.Add(Me.picTileArrowRight)
        Me.Panel1.Controls.Add(Me.picChicken)
        Me.Panel1.Controls.Add(Me.picBattleArena)
        Me.Panel1.Controls.Add(Me.lblCancel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblOk)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.lnkRandom1)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(688, 520)
        Me.Panel1.TabIndex = 91
        '
        'linkRandom4
        '
        Me.linkRandom4.BackColor = System.Drawing.Color.Transparent
        Me.linkRandom4.Location = New System.Drawing.Point(72, 448)
        Me.linkRandom4.Name = "linkRandom4"
        Me.linkRandom4.Size = New System.Drawing.Size(272, 16)
        Me.linkRandom4.TabIndex = 151
        Me.linkRandom4.TabStop = True
        Me.linkRandom4.Text = "Random"
        Me.linkRandom4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnkRandom3
        '
        Me.lnkRandom3.BackColor = System.Drawing.Color.Transparent
        Me.lnkRandom3.Location = New System.Drawing.Point(536, 200)
        Me.lnkRandom3.Name = "lnkRandom3"
        Me.lnkRandom3.Size = New System.Drawing.Size(56, 16)
        Me.lnkRandom3.TabIndex = 150
        Me.lnkRandom3.TabStop = True
        Me.lnkRandom3.Text = "Random"
        Me.lnkRandom3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnkRandom2
        '
        Me.lnkRandom2.BackColor = System.Drawing.Color.Transparent
        Me.lnkRandom2.Location = New System.Drawing.Point(312, 200)
        Me.lnkRandom2.Name = "lnkRandom2"
        Me.lnkRandom2.Size = New System.Drawing.Size(56, 16)
        Me.lnkRandom2.TabIndex = 149
        Me.lnkRandom2.TabStop = True
        Me.lnkRandom2.Text = "Random"
        Me.lnkRandom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboRank2
        '
        Me.cboRank2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRank2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRank2.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cboRank2.Location = New System.Drawing.Point(496, 288)
        Me.cboRank2.Name = "cboRank2"
        Me.cboRank2.Size = New System.Drawing.Size(128, 20)
        Me.cboRank2.TabIndex = 146
        Me.cboRank2.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(408, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 24)
        Me.Label9.TabIndex = 143
        Me.Label9.Text = "Opponent:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(408, 256)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 24)
        Me.Label10.TabIndex = 142
        Me.Label10.Text = "Your Rank:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboRank
        '
        Me.cboRank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRank.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRank.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cboRank.Location = New System.Drawing.Point(496, 256)
        Me.cboRank.Name = "cboRank"
        Me.cboRank.Size = New System.Drawing.Size(128, 20)
        Me.cboRank.TabIndex = 145
        Me.cboRank.TabStop = False
        '
        'lblLoad
        '
        Me.lblLoad.BackColor = System.Drawing.Color.Transparent
        Me.lblLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoad.ForeColor = System.Drawing.Color.Black
        Me.lblLoad.Location = New System.Drawing.Point(240, 488)
        Me.lblLoad.Name = "lblLoad"
        Me.lblLoad.Size = New System.Drawing.Size(83, 24)
        Me.lblLoad.TabIndex = 140
        Me.lblLoad.Text = "( Load )"
        Me.lblLoad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSave
        '
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(352, 488)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(94, 24)
        Me.lblSave.TabIndex = 139
        Me.lblSave.Text = "( Save )"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picTileArrowLeft24
        '
        Me.picTileArrowLeft24.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft24.InitialImage = Nothing
        Me.picTileArrowLeft24.Location = New System.Drawing.Point(264, 152)
        Me.picTileArrowLeft24.Name = "picTileArrowLeft24"
        Me.picTileArrowLeft24.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft24.TabIndex = 138
        Me.picTileArrowLeft24.TabStop = False
        '
        'picTileArrowRight4
        '
        Me.picTileArrowRight4.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight4.InitialImage = Nothing
        Me.picTileArrowRight4.Location = New System.Drawing.Point(384, 152)
        Me.picTileArrowRight4.Name = "picTileArrowRight4"
        Me.picTileArrowRight4.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight4.TabIndex = 137
        Me.picTileArrowRight4.TabStop = False
        '
        'picTrainer
        '
        Me.picTrainer.BackColor = System.Drawing.Color.Transparent
        Me.picTrainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTrainer.InitialImage = Nothing
        Me.picTrainer.Location = New System.Drawing.Point(312, 144)
        Me.picTrainer.Name = "picTrainer"
        Me.picTrainer.Size = New System.Drawing.Size(56, 48)
        Me.picTrainer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTrainer.TabIndex = 136
        Me.picTrainer.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(240, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 24)
        Me.Label7.TabIndex = 135
        Me.Label7.Text = "~~~Your Trainer ~~~"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(269, 31)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "Arcade Mode Battle"
        '
        'cboEquipment
        '
        Me.cboEquipment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEquipment.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEquipment.Items.AddRange(New Object() {"None", "Light", "Medium", "Good", "Best"})
        Me.cboEquipment.Location = New System.Drawing.Point(496, 408)
        Me.cboEquipment.Name = "cboEquipment"
        Me.cboEquipment.Size = New System.Drawing.Size(128, 20)
        Me.cboEquipment.TabIndex = 134
        Me.cboEquipment.TabStop = False
        '
        'cboItems
        '
        Me.cboItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboItems.Items.AddRange(New Object() {"None", "Low", "Medium", "High", "Max"})
        Me.cboItems.Location = New System.Drawing.Point(496, 376)
        Me.cboItems.Name = "cboItems"
        Me.cboItems.Size = New System.Drawing.Size(128, 20)
        Me.cboItems.TabIndex = 133
        Me.cboItems.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(408, 408)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 130
        Me.Label6.Text = "Equipment:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(432, 376)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 24)
        Me.Label16.TabIndex = 129
        Me.Label16.Text = "Items:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Location = New System.Drawing.Point(432, 344)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 24)
        Me.Label21.TabIndex = 128
        Me.Label21.Text = "Type:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(504, 232)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(101, 17)
        Me.Label25.TabIndex = 131
        Me.Label25.Text = "Game Settings"
        '
        'cboType
        '
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.Items.AddRange(New Object() {"Deathmatch", "Survival", "Tournament"})
        Me.cboType.Location = New System.Drawing.Point(496, 344)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(128, 20)
        Me.cboType.TabIndex = 132
        Me.cboType.TabStop = False
        '
        'picTileArrowLeft3
        '
        Me.picTileArrowLeft3.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft3.ErrorImage = Nothing
        Me.picTileArrowLeft3.InitialImage = Nothing
        Me.picTileArrowLeft3.Location = New System.Drawing.Point(24, 344)
        Me.picTileArrowLeft3.Name = "picTileArrowLeft3"
        Me.picTileArrowLeft3.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft3.TabIndex = 125
        Me.picTileArrowLeft3.TabStop = False
        '
        'picTileArrowRight3
        '
        Me.picTileArrowRight3.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight3.ErrorImage = Nothing
        Me.picTileArrowRight3.InitialImage = Nothing
        Me.picTileArrowRight3.Location = New System.Drawing.Point(360, 344)
        Me.picTileArrowRight3.Name = "picTileArrowRight3"
        Me.picTileArrowRight3.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight3.TabIndex = 124
        Me.picTileArrowRight3.TabStop = False
        '
        'picTileArrowLeft2
        '
        Me.picTileArrowLeft2.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft2.InitialImage = Nothing
        Me.picTileArrowLeft2.Location = New System.Drawing.Point(488, 152)
        Me.picTileArrowLeft2.Name = "picTileArrowLeft2"
        Me.picTileArrowLeft2.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft2.TabIndex = 123
        Me.picTileArrowLeft2.TabStop = False
        '
        'picTileArrowRight2
        '
        Me.picTileArrowRight2.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight2.InitialImage = Nothing
        Me.picTileArrowRight2.Location = New System.Drawing.Point(608, 152)
        Me.picTileArrowRight2.Name = "picTileArrowRight2"
        Me.picTileArrowRight2.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight2.TabIndex = 122
        Me.picTileArrowRight2.TabStop = False
        '
        'picChicken2
        '
        Me.picChicken2.BackColor = System.Drawing.Color.Transparent
        Me.picChicken2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken2.InitialImage = Nothing
        Me.picChicken2.Location = New System.Drawing.Point(536, 144)
        Me.picChicken2.Name = "picChicken2"
        Me.picChicken2.Size = New System.Drawing.Size(56, 48)
        Me.picChicken2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken2.TabIndex = 121
        Me.picChicken2.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(464, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 24)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "~~~ Opponents Chicken ~~~"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picTileArrowLeft
        '
        Me.picTileArrowLeft.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft.InitialImage = Nothing
        Me.picTileArrowLeft.Location = New System.Drawing.Point(40, 152)
        Me.picTileArrowLeft.Name = "picTileArrowLeft"
        Me.picTileArrowLeft.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft.TabIndex = 119
        Me.picTileArrowLeft.TabStop = False
        '
        'picTileArrowRight
        '
        Me.picTileArrowRight.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight.InitialImage = Nothing
        Me.picTileArrowRight.Location = New System.Drawing.Point(160, 152)
        Me.picTileArrowRight.Name = "picTileArrowRight"
        Me.picTileArrowRight.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight.TabIndex = 118
        Me.picTileArrowRight.TabStop = False
        '
        'picChicken
        '
        Me.picChicken.BackColor = System.Drawing.Color.Transparent
        Me.picChicken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken.InitialImage = Nothing
        Me.picChicken.Location = New System.Drawing.Point(88, 144)
        Me.picChicken.Name = "picChicken"
        Me.picChicken.Size = New System.Drawing.Size(56, 48)
        Me.picChicken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken.TabIndex = 117
        Me.picChicken.TabStop = False
        '
        'picBattleArena
        '
        Me.picBattleArena.BackColor = System.Drawing.Color.Transparent
        Me.picBattleArena.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBattleArena.ErrorImage = Nothing
        Me.picBattleArena.InitialImage = Nothing
        Me.picBattleArena.Location = New System.Drawing.Point(72, 272)
        Me.picBattleArena.Name = "picBattleArena"
        Me.picBattleArena.Size = New System.Drawing.Size(272, 168)
        Me.picBattleArena.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBattleArena.TabIndex = 114
        Me.picBattleArena.TabStop = False
        '
        'lblCancel
        '
        Me.lblCancel.BackColor = System.Drawing.Color.Transparent
        Me.lblCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCancel.ForeColor = System.Drawing.Color.Black
        Me.lblCancel.Location = New System.Drawing.Point(560, 488)
        Me.lblCancel.Name = "lblCancel"
        Me.lblCancel.Size = New System.Drawing.Size(104, 24)
        Me.lblCancel.TabIndex = 104
        Me.lblCancel.Text = "( Cancel )"
        Me.lblCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(104, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 24)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "~~~ Battle Arena ~~~"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOk
        '
        Me.lblOk.BackColor = System.Drawing.Color.Transparent
        Me.lblOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOk.ForeColor = System.Drawing.Color.Black
        Me.lblOk.Location = New System.Drawing.Point(24, 488)
        Me.lblOk.Name = "lblOk"
        Me.lblOk.Size = New System.Drawing.Size(80, 24)
        Me.lblOk.TabIndex = 69
        Me.lblOk.Text = "( Ok )"
        Me.lblOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 24)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "~~~ Your Chicken ~~~"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(16, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(664, 32)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "Welcome to Arcade Mode.  This mode is used for an immediate battle with the settings you choose.  To begin, choose your arena, chicken, trainer, and settings, then click OK to start the battle."
        '
        'lnkRandom1
        '
        Me.lnkRandom1.BackColor = System.Drawing.Color.Transparent
        Me.lnkRandom1.Location = New System.Drawing.Point(88, 200)
        Me.lnkRandom1.Name = "lnkRandom1"
        Me.lnkRandom1.Size = New System.Drawing.Size(56, 23)
        Me.lnkRandom1.TabIndex = 92
        Me.lnkRandom1.TabStop = True
        Me.lnkRandom1.Text = "Random"
        Me.lnkRandom1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmArcade
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(704, 536)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmArcade"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmArcade"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picTileArrowLeft24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTrainer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowLeft3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowLeft2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBattleArena, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

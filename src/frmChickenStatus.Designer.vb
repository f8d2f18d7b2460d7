<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChickenStatus
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblWins = New System.Windows.Forms.Label
        Me.picTileArrowLeft = New System.Windows.Forms.PictureBox
        Me.picTileArrowRight = New System.Windows.Forms.PictureBox
        Me.lblType = New System.Windows.Forms.Label
        Me.lblExperienceNext = New System.Windows.Forms.Label
        Me.lblExperience = New System.Windows.Forms.Label
        Me.lblBlock = New System.Windows.Forms.Label
        Me.lblDamage = New System.Windows.Forms.Label
        Me.lblAgility = New System.Windows.Forms.Label
        Me.lblDefense = New System.Windows.Forms.Label
        Me.lblPower = New System.Windows.Forms.Label
        Me.lblLevel = New System.Windows.Forms.Label
        Me.lblSkill = New System.Windows.Forms.Label
        Me.lblItem = New System.Windows.Forms.Label
        Me.lblHealth = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblAbility3 = New System.Windows.Forms.Label
        Me.lblAbility2 = New System.Windows.Forms.Label
        Me.lblAbility1 = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.lblOk = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.picChicken = New System.Windows.Forms.PictureBox
        Me.picArmor = New System.Windows.Forms.PictureBox
        Me.picWeapon = New System.Windows.Forms.PictureBox
        Me.picHelmet = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWeapon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelmet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(-5, 568)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(800, 40)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "Chicken Status Screen"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.lblWins)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft)
        Me.Panel1.Controls.Add(Me.picTileArrowRight)
        Me.Panel1.Controls.Add(Me.lblType)
        Me.Panel1.Controls.Add(Me.lblExperienceNext)
        Me.Panel1.Controls.Add(Me.lblExperience)
        Me.Panel1.Controls.Add(Me.lblBlock)
        Me.Panel1.Controls.Add(Me.lblDamage)
        Me.Panel1.Controls.Add(Me.lblAgility)
        Me.Panel1.Controls.Add(Me.lblDefense)
        Me.Panel1.Controls.Add(Me.lblPower)
        Me.Panel1.Controls.Add(Me.lblLevel)
        Me.Panel1.Controls.Add(Me.lblSkill)
        Me.Panel1.Controls.Add(Me.lblItem)
        Me.Panel1.Controls.Add(Me.lblHealth)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.lblAbility3)
        Me.Panel1.Controls.Add(Me.lblAbility2)
        Me.Panel1.Controls.Add(Me.lblAbility1)
        Me.Panel1.Controls.Add(Me.lblDescription)
        Me.Panel1.Controls.Add(Me.lblOk)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.picChicken)
        Me.Panel1.Controls.Add(Me.picArmor)
        Me.Panel1.Controls.Add(Me.picWeapon)
        Me.Panel1.Controls.Add(Me.picHelmet)
        Me.Panel1.ForeColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 550)
        Me.Panel1.TabIndex = 78
        '
        'lblWins
        '
        Me.lblWins.BackColor = System.Drawing.Color.Transparent
        Me.lblWins.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWins.ForeColor = System.Drawing.Color.Black
        Me.lblWins.Location = New System.Drawing.Point(16, 488)
        Me.lblWins.Name = "lblWins"
        Me.lblWins.Size = New System.Drawing.Size(344, 24)
        Me.lblWins.TabIndex = 127
        '
        'picTileArrowLeft
        '
        Me.picTileArrowLeft.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft.Location = New System.Drawing.Point(416, 40)
        Me.picTileArrowLeft.Name = "picTileArrowLeft"
        Me.picTileArrowLeft.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft.TabIndex = 126
        Me.picTileArrowLeft.TabStop = False
        '
        'picTileArrowRight
        '
        Me.picTileArrowRight.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight.Location = New System.Drawing.Point(736, 40)
        Me.picTileArrowRight.Name = "picTileArrowRight"
        Me.picTileArrowRight.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight.TabIndex = 119
        Me.picTileArrowRight.TabStop = False
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.Color.Transparent
        Me.lblType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.Black
        Me.lblType.Location = New System.Drawing.Point(280, 368)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(80, 24)
        Me.lblType.TabIndex = 106
        '
        'lblExperienceNext
        '
        Me.lblExperienceNext.BackColor = System.Drawing.Color.Transparent
        Me.lblExperienceNext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExperienceNext.ForeColor = System.Drawing.Color.Black
        Me.lblExperienceNext.Location = New System.Drawing.Point(144, 464)
        Me.lblExperienceNext.Name = "lblExperienceNext"
        Me.lblExperienceNext.Size = New System.Drawing.Size(128, 24)
        Me.lblExperienceNext.TabIndex = 105
        '
        'lblExperience
        '
        Me.lblExperience.BackColor = System.Drawing.Color.Transparent
        Me.lblExperience.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExperience.ForeColor = System.Drawing.Color.Black
        Me.lblExperience.Location = New System.Drawing.Point(16, 464)
        Me.lblExperience.Name = "lblExperience"
        Me.lblExperience.Size = New System.Drawing.Size(120, 24)
        Me.lblExperience.TabIndex = 104
        '
        'lblBlock
        '
        Me.lblBlock.BackColor = System.Drawing.Color.Transparent
        Me.lblBlock.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock.ForeColor = System.Drawing.Color.Black
        Me.lblBlock.Location = New System.Drawing.Point(200, 400)
        Me.lblBlock.Name = "lblBlock"
        Me.lblBlock.Size = New System.Drawing.Size(152, 24)
        Me.lblBlock.TabIndex = 103
        '
        'lblDamage
        '
        Me.lblDamage.BackColor = System.Drawing.Color.Transparent
        Me.lblDamage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDamage.ForeColor = System.Drawing.Color.Black
        Me.lblDamage.Location = New System.Drawing.Point(16, 400)
        Me.lblDamage.Name = "lblDamage"
        Me.lblDamage.Size = New System.Drawing.Size(176, 24)
        Me.lblDamage.TabIndex = 102
        '
        'lblAgility
        '
        Me.lblAgility.BackColor = System.Drawing.Color.Transparent
        Me.lblAgility.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgility.ForeColor = System.Drawing.Color.Black
        Me.lblAgility.Location = New System.Drawing.Point(192, 432)
        Me.lblAgility.Name = "lblAgility"
        Me.lblAgility.Size = New System.Drawing.Size(80, 24)
        Me.lblAgility.TabIndex = 100
        '
        'lblDefense
        '
        Me.lblDefense.BackColor = System.Drawing.Color.Transparent
        Me.lblDefense.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefense.ForeColor = System.Drawing.Color.Black
        Me.lblDefense.Location = New System.Drawing.Point(104, 432)
        Me.lblDefense.Name = "lblDefense"
        Me.lblDefense.Size = New System.Drawing.Size(80, 24)
        Me.lblDefense.TabIndex = 99
        '
        'lblPower
        '
        Me.lblPower.BackColor = System.Drawing.Color.Transparent
        Me.lblPower.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPower.ForeColor = System.Drawing.Color.Black
        Me.lblPower.Location = New System.Drawing.Point(16, 432)
        Me.lblPower.Name = "lblPower"
        Me.lblPower.Size = New System.Drawing.Size(80, 24)
        Me.lblPower.TabIndex = 98
        '
        'lblLevel
        '
        Me.lblLevel.BackColor = System.Drawing.Color.Transparent
        Me.lblLevel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel.ForeColor = System.Drawing.Color.Black
        Me.lblLevel.Location = New System.Drawing.Point(280, 464)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(80, 24)
        Me.lblLevel.TabIndex = 97
        '
        'lblSkill
        '
        Me.lblSkill.BackColor = System.Drawing.Color.Transparent
        Me.lblSkill.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkill.ForeColor = System.Drawing.Color.Black
        Me.lblSkill.Location = New System.Drawing.Point(144, 368)
        Me.lblSkill.Name = "lblSkill"
        Me.lblSkill.Size = New System.Drawing.Size(120, 24)
        Me.lblSkill.TabIndex = 96
        '
        'lblItem
        '
        Me.lblItem.BackColor = System.Drawing.Color.Transparent
        Me.lblItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem.ForeColor = System.Drawing.Color.Black
        Me.lblItem.Location = New System.Drawing.Point(272, 512)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(80, 24)
        Me.lblItem.TabIndex = 95
        Me.lblItem.Text = "( Item )"
        Me.lblItem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHealth
        '
        Me.lblHealth.BackColor = System.Drawing.Color.Transparent
        Me.lblHealth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealth.ForeColor = System.Drawing.Color.Black
        Me.lblHealth.Location = New System.Drawing.Point(16, 368)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(120, 24)
        Me.lblHealth.TabIndex = 90
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(344, 24)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "~~~ Rank and Status ~~~"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label16.Location = New System.Drawing.Point(688, 192)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 81
        Me.Label16.Text = "Helmet"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label11.Location = New System.Drawing.Point(560, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 16)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "Armor"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label10.Location = New System.Drawing.Point(432, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 16)
        Me.Label10.TabIndex = 76
        Me.Label10.Text = "Weapon"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAbility3
        '
        Me.lblAbility3.BackColor = System.Drawing.Color.Transparent
        Me.lblAbility3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbility3.ForeColor = System.Drawing.Color.Black
        Me.lblAbility3.Location = New System.Drawing.Point(16, 280)
        Me.lblAbility3.Name = "lblAbility3"
        Me.lblAbility3.Size = New System.Drawing.Size(344, 40)
        Me.lblAbility3.TabIndex = 75
        '
        'lblAbility2
        '
        Me.lblAbility2.BackColor = System.Drawing.Color.Transparent
        Me.lblAbility2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbility2.ForeColor = System.Drawing.Color.Black
        Me.lblAbility2.Location = New System.Drawing.Point(16, 232)
        Me.lblAbility2.Name = "lblAbility2"
        Me.lblAbility2.Size = New System.Drawing.Size(344, 40)
        Me.lblAbility2.TabIndex = 74
        '
        'lblAbility1
        '
        Me.lblAbility1.BackColor = System.Drawing.Color.Transparent
        Me.lblAbility1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbility1.ForeColor = System.Drawing.Color.Black
        Me.lblAbility1.Location = New System.Drawing.Point(16, 184)
        Me.lblAbility1.Name = "lblAbility1"
        Me.lblAbility1.Size = New System.Drawing.Size(344, 40)
        Me.lblAbility1.TabIndex = 73
        '
        'lblDescription
        '
        Me.lblDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblDescription.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.ForeColor = System.Drawing.Color.Black
        Me.lblDescription.Location = New System.Drawing.Point(104, 112)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(256, 64)
        Me.lblDescription.TabIndex = 72
        '
        'lblOk
        '
        Me.lblOk.BackColor = System.Drawing.Color.Transparent
        Me.lblOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOk.ForeColor = System.Drawing.Color.Black
        Me.lblOk.Location = New System.Drawing.Point(16, 512)
        Me.lblOk.Name = "lblOk"
        Me.lblOk.Size = New System.Drawing.Size(80, 24)
        Me.lblOk.TabIndex = 69
        Me.lblOk.Text = "( Ok )"
        Me.lblOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(344, 24)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "~~~ Chicken Description and Abilities ~~~"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Crimson
        Me.lblName.Location = New System.Drawing.Point(416, 24)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(352, 64)
        Me.lblName.TabIndex = 59
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(16, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(344, 64)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "Welcome to the Chicken Status Screen.  This screen will allow you to view the details of your chicken.  To use an item on this chicken, click Item."
        '
        'picChicken
        '
        Me.picChicken.BackColor = System.Drawing.Color.Transparent
        Me.picChicken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken.Location = New System.Drawing.Point(24, 120)
        Me.picChicken.Name = "picChicken"
        Me.picChicken.Size = New System.Drawing.Size(58, 61)
        Me.picChicken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken.TabIndex = 54
        Me.picChicken.TabStop = False
        '
        'picArmor
        '
        Me.picArmor.BackColor = System.Drawing.Color.Transparent
        Me.picArmor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picArmor.Location = New System.Drawing.Point(560, 128)
        Me.picArmor.Name = "picArmor"
        Me.picArmor.Size = New System.Drawing.Size(64, 56)
        Me.picArmor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArmor.TabIndex = 34
        Me.picArmor.TabStop = False
        '
        'picWeapon
        '
        Me.picWeapon.BackColor = System.Drawing.Color.Transparent
        Me.picWeapon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWeapon.Location = New System.Drawing.Point(432, 128)
        Me.picWeapon.Name = "picWeapon"
        Me.picWeapon.Size = New System.Drawing.Size(64, 56)
        Me.picWeapon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWeapon.TabIndex = 32
        Me.picWeapon.TabStop = False
        '
        'picHelmet
        '
        Me.picHelmet.BackColor = System.Drawing.Color.Transparent
        Me.picHelmet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picHelmet.Location = New System.Drawing.Point(688, 128)
        Me.picHelmet.Name = "picHelmet"
        Me.picHelmet.Size = New System.Drawing.Size(64, 56)
        Me.picHelmet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHelmet.TabIndex = 21
        Me.picHelmet.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Firebrick
        Me.Label3.Location = New System.Drawing.Point(16, 552)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(768, 16)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "This screen shows information about your chicken such as what equipment it has, its level, skills, and its stats."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmChickenStatus
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmChickenStatus"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWeapon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelmet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblAbility3 As System.Windows.Forms.Label
    Friend WithEvents lblAbility2 As System.Windows.Forms.Label
    Friend WithEvents lblAbility1 As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblOk As System.Windows.Forms.Label
    Friend WithEvents lblItem As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblExperienceNext As System.Windows.Forms.Label
    Friend WithEvents lblExperience As System.Windows.Forms.Label
    Friend WithEvents lblBlock As System.Windows.Forms.Label
    Friend WithEvents lblDamage As System.Windows.Forms.Label
    Friend WithEvents lblAgility As System.Windows.Forms.Label
    Friend WithEvents lblDefense As System.Windows.Forms.Label
    Friend WithEvents lblPower As System.Windows.Forms.Label
    Friend WithEvents lblSkill As System.Windows.Forms.Label
    Friend WithEvents lblHealth As System.Windows.Forms.Label
    Friend WithEvents lblLevel As System.Windows.Forms.Label
    Friend WithEvents picChicken As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor As System.Windows.Forms.PictureBox
    Friend WithEvents picWeapon As System.Windows.Forms.PictureBox
    Friend WithEvents picHelmet As System.Windows.Forms.PictureBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents picTileArrowRight As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowLeft As System.Windows.Forms.PictureBox
    Friend WithEvents lblWins As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class

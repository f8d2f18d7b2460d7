<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuyEquipment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuyEquipment))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCash = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picTileArrowLeft = New System.Windows.Forms.PictureBox()
        Me.picTileArrowRight = New System.Windows.Forms.PictureBox()
        Me.picChicken = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.picHelmet4 = New System.Windows.Forms.PictureBox()
        Me.picHelmet3 = New System.Windows.Forms.PictureBox()
        Me.picHelmet2 = New System.Windows.Forms.PictureBox()
        Me.picHelmet1 = New System.Windows.Forms.PictureBox()
        Me.picArmor3 = New System.Windows.Forms.PictureBox()
        Me.picArmor4 = New System.Windows.Forms.PictureBox()
        Me.picArmor2 = New System.Windows.Forms.PictureBox()
        Me.picArmor1 = New System.Windows.Forms.PictureBox()
        Me.picClaw4 = New System.Windows.Forms.PictureBox()
        Me.picClaw3 = New System.Windows.Forms.PictureBox()
        Me.picClaw2 = New System.Windows.Forms.PictureBox()
        Me.picClaw1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblHelmet4 = New System.Windows.Forms.Label()
        Me.lblHelmet2 = New System.Windows.Forms.Label()
        Me.lblHelmet3 = New System.Windows.Forms.Label()
        Me.lblHelmet1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblArmor4 = New System.Windows.Forms.Label()
        Me.lblArmor3 = New System.Windows.Forms.Label()
        Me.lblArmor2 = New System.Windows.Forms.Label()
        Me.lblArmor1 = New System.Windows.Forms.Label()
        Me.lblReturn = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblClaw4 = New System.Windows.Forms.Label()
        Me.lblClaw3 = New System.Windows.Forms.Label()
        Me.lblClaw2 = New System.Windows.Forms.Label()
        Me.lblClaw1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelmet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelmet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelmet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelmet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClaw4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClaw3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClaw2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClaw1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblCash)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft)
        Me.Panel1.Controls.Add(Me.picTileArrowRight)
        Me.Panel1.Controls.Add(Me.picChicken)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.picHelmet4)
        Me.Panel1.Controls.Add(Me.picHelmet3)
        Me.Panel1.Controls.Add(Me.picHelmet2)
        Me.Panel1.Controls.Add(Me.picHelmet1)
        Me.Panel1.Controls.Add(Me.picArmor3)
        Me.Panel1.Controls.Add(Me.picArmor4)
        Me.Panel1.Controls.Add(Me.picArmor2)
        Me.Panel1.Controls.Add(Me.picArmor1)
        Me.Panel1.Controls.Add(Me.picClaw4)
        Me.Panel1.Controls.Add(Me.picClaw3)
        Me.Panel1.Controls.Add(Me.picClaw2)
        Me.Panel1.Controls.Add(Me.picClaw1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.lblHelmet4)
        Me.Panel1.Controls.Add(Me.lblHelmet2)
        Me.Panel1.Controls.Add(Me.lblHelmet3)
        Me.Panel1.Controls.Add(Me.lblHelmet1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblArmor4)
        Me.Panel1.Controls.Add(Me.lblArmor3)
        Me.Panel1.Controls.Add(Me.lblArmor2)
        Me.Panel1.Controls.Add(Me.lblArmor1)
        Me.Panel1.Controls.Add(Me.lblReturn)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblClaw4)
        Me.Panel1.Controls.Add(Me.lblClaw3)
        Me.Panel1.Controls.Add(Me.lblClaw2)
        Me.Panel1.Controls.Add(Me.lblClaw1)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(696, 360)
        Me.Panel1.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(560, 88)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 20)
        Me.Label17.TabIndex = 138
        Me.Label17.Text = "Requires level 2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(560, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 20)
        Me.Label16.TabIndex = 137
        Me.Label16.Text = "Requires level 8"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(312, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 20)
        Me.Label15.TabIndex = 136
        Me.Label15.Text = "Requires level 4"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(312, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 20)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "Requires level 12"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(88, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 20)
        Me.Label13.TabIndex = 134
        Me.Label13.Text = "Requires level 3"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(88, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 20)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "Requires level 10"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(560, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 20)
        Me.Label11.TabIndex = 132
        Me.Label11.Text = "Requires level 15"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(560, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 20)
        Me.Label9.TabIndex = 131
        Me.Label9.Text = "Requires level 30"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(312, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 20)
        Me.Label8.TabIndex = 130
        Me.Label8.Text = "Requires level 25"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(312, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 20)
        Me.Label6.TabIndex = 129
        Me.Label6.Text = "Requires level 40"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(88, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Requires level 35"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(88, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 127
        Me.Label3.Text = "Requires level 20"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash
        '
        Me.lblCash.BackColor = System.Drawing.Color.Transparent
        Me.lblCash.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCash.ForeColor = System.Drawing.Color.Red
        Me.lblCash.Location = New System.Drawing.Point(256, 320)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(256, 24)
        Me.lblCash.TabIndex = 126
        Me.lblCash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Red
        Me.lblName.Location = New System.Drawing.Point(40, 328)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(160, 24)
        Me.lblName.TabIndex = 125
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(256, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 72)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'picTileArrowLeft
        '
        Me.picTileArrowLeft.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft.Location = New System.Drawing.Point(48, 280)
        Me.picTileArrowLeft.Name = "picTileArrowLeft"
        Me.picTileArrowLeft.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft.TabIndex = 123
        Me.picTileArrowLeft.TabStop = False
        '
        'picTileArrowRight
        '
        Me.picTileArrowRight.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight.Location = New System.Drawing.Point(168, 280)
        Me.picTileArrowRight.Name = "picTileArrowRight"
        Me.picTileArrowRight.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight.TabIndex = 122
        Me.picTileArrowRight.TabStop = False
        '
        'picChicken
        '
        Me.picChicken.BackColor = System.Drawing.Color.Transparent
        Me.picChicken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken.Location = New System.Drawing.Point(96, 272)
        Me.picChicken.Name = "picChicken"
        Me.picChicken.Size = New System.Drawing.Size(56, 48)
        Me.picChicken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken.TabIndex = 121
        Me.picChicken.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(32, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 24)
        Me.Label5.TabIndex = 120
        Me.Label5.Text = "~~~ Choose Chicken ~~~"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picHelmet4
        '
        Me.picHelmet4.BackColor = System.Drawing.Color.Transparent
        Me.picHelmet4.Location = New System.Drawing.Point(664, 192)
        Me.picHelmet4.Name = "picHelmet4"
        Me.picHelmet4.Size = New System.Drawing.Size(20, 23)
        Me.picHelmet4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelmet4.TabIndex = 46
        Me.picHelmet4.TabStop = False
        '
        'picHelmet3
        '
        Me.picHelmet3.BackColor = System.Drawing.Color.Transparent
        Me.picHelmet3.Location = New System.Drawing.Point(664, 152)
        Me.picHelmet3.Name = "picHelmet3"
        Me.picHelmet3.Size = New System.Drawing.Size(19, 17)
        Me.picHelmet3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelmet3.TabIndex = 45
        Me.picHelmet3.TabStop = False
        '
        'picHelmet2
        '
        Me.picHelmet2.BackColor = System.Drawing.Color.Transparent
        Me.picHelmet2.Location = New System.Drawing.Point(664, 112)
        Me.picHelmet2.Name = "picHelmet2"
        Me.picHelmet2.Size = New System.Drawing.Size(19, 23)
        Me.picHelmet2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelmet2.TabIndex = 44
        Me.picHelmet2.TabStop = False
        '
        'picHelmet1
        '
        Me.picHelmet1.BackColor = System.Drawing.Color.Transparent
        Me.picHelmet1.Location = New System.Drawing.Point(664, 72)
        Me.picHelmet1.Name = "picHelmet1"
        Me.picHelmet1.Size = New System.Drawing.Size(24, 18)
        Me.picHelmet1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelmet1.TabIndex = 43
        Me.picHelmet1.TabStop = False
        '
        'picArmor3
        '
        Me.picArmor3.BackColor = System.Drawing.Color.Transparent
        Me.picArmor3.Location = New System.Drawing.Point(416, 152)
        Me.picArmor3.Name = "picArmor3"
        Me.picArmor3.Size = New System.Drawing.Size(22, 20)
        Me.picArmor3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picArmor3.TabIndex = 35
        Me.picArmor3.TabStop = False
        '
        'picArmor4
        '
        Me.picArmor4.BackColor = System.Drawing.Color.Transparent
        Me.picArmor4.Location = New System.Drawing.Point(416, 192)
        Me.picArmor4.Name = "picArmor4"
        Me.picArmor4.Size = New System.Drawing.Size(22, 20)
        Me.picArmor4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picArmor4.TabIndex = 34
        Me.picArmor4.TabStop = False
        '
        'picArmor2
        '
        Me.picArmor2.BackColor = System.Drawing.Color.Transparent
        Me.picArmor2.Location = New System.Drawing.Point(416, 112)
        Me.picArmor2.Name = "picArmor2"
        Me.picArmor2.Size = New System.Drawing.Size(22, 21)
        Me.picArmor2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picArmor2.TabIndex = 33
        Me.picArmor2.TabStop = False
        '
        'picArmor1
        '
        Me.picArmor1.BackColor = System.Drawing.Color.Transparent
        Me.picArmor1.Location = New System.Drawing.Point(416, 72)
        Me.picArmor1.Name = "picArmor1"
        Me.picArmor1.Size = New System.Drawing.Size(20, 17)
        Me.picArmor1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picArmor1.TabIndex = 32
        Me.picArmor1.TabStop = False
        '
        'picClaw4
        '
        Me.picClaw4.BackColor = System.Drawing.Color.Transparent
        Me.picClaw4.Location = New System.Drawing.Point(184, 192)
        Me.picClaw4.Name = "picClaw4"
        Me.picClaw4.Size = New System.Drawing.Size(20, 20)
        Me.picClaw4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picClaw4.TabIndex = 31
        Me.picClaw4.TabStop = False
        '
        'picClaw3
        '
        Me.picClaw3.BackColor = System.Drawing.Color.Transparent
        Me.picClaw3.Location = New System.Drawing.Point(184, 152)
        Me.picClaw3.Name = "picClaw3"
        Me.picClaw3.Size = New System.Drawing.Size(20, 20)
        Me.picClaw3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picClaw3.TabIndex = 30
        Me.picClaw3.TabStop = False
        '
        'picClaw2
        '
        Me.picClaw2.BackColor = System.Drawing.Color.Transparent
        Me.picClaw2.Location = New System.Drawing.Point(184, 112)
        Me.picClaw2.Name = "picClaw2"
        Me.picClaw2.Size = New System.Drawing.Size(20, 20)
        Me.picClaw2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picClaw2.TabIndex = 29
        Me.picClaw2.TabStop = False
        '
        'picClaw1
        '
        Me.picClaw1.BackColor = System.Drawing.Color.Transparent
        Me.picClaw1.Location = New System.Drawing.Point(184, 72)
        Me.picClaw1.Name = "picClaw1"
        Me.picClaw1.Size = New System.Drawing.Size(20, 20)
        Me.picClaw1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picClaw1.TabIndex = 28
        Me.picClaw1.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(480, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 32)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Helmets"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHelmet4
        '
        Me.lblHelmet4.BackColor = System.Drawing.Color.Transparent
        Me.lblHelmet4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelmet4.ForeColor = System.Drawing.Color.Black
        Me.lblHelmet4.Location = New System.Drawing.Point(488, 184)
        Me.lblHelmet4.Name = "lblHelmet4"
        Me.lblHelmet4.Size = New System.Drawing.Size(160, 32)
        Me.lblHelmet4.TabIndex = 20
        Me.lblHelmet4.Text = "( Mystic - $1000 )"
        Me.lblHelmet4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHelmet2
        '
        Me.lblHelmet2.BackColor = System.Drawing.Color.Transparent
        Me.lblHelmet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelmet2.ForeColor = System.Drawing.Color.Black
        Me.lblHelmet2.Location = New System.Drawing.Point(488, 104)
        Me.lblHelmet2.Name = "lblHelmet2"
        Me.lblHelmet2.Size = New System.Drawing.Size(160, 32)
        Me.lblHelmet2.TabIndex = 19
        Me.lblHelmet2.Text = "( Wooden - $80 )"
        Me.lblHelmet2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHelmet3
        '
        Me.lblHelmet3.BackColor = System.Drawing.Color.Transparent
        Me.lblHelmet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelmet3.ForeColor = System.Drawing.Color.Black
        Me.lblHelmet3.Location = New System.Drawing.Point(488, 144)
        Me.lblHelmet3.Name = "lblHelmet3"
        Me.lblHelmet3.Size = New System.Drawing.Size(160, 32)
        Me.lblHelmet3.TabIndex = 18
        Me.lblHelmet3.Text = "( Light- $250 )"
        Me.lblHelmet3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHelmet1
        '
        Me.lblHelmet1.BackColor = System.Drawing.Color.Transparent
        Me.lblHelmet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelmet1.ForeColor = System.Drawing.Color.Black
        Me.lblHelmet1.Location = New System.Drawing.Point(488, 64)
        Me.lblHelmet1.Name = "lblHelmet1"
        Me.lblHelmet1.Size = New System.Drawing.Size(160, 32)
        Me.lblHelmet1.TabIndex = 17
        Me.lblHelmet1.Text = "( Leather - $15 )"
        Me.lblHelmet1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(240, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 32)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Armors"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArmor4
        '
        Me.lblArmor4.BackColor = System.Drawing.Color.Transparent
        Me.lblArmor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmor4.ForeColor = System.Drawing.Color.Black
        Me.lblArmor4.Location = New System.Drawing.Point(240, 184)
        Me.lblArmor4.Name = "lblArmor4"
        Me.lblArmor4.Size = New System.Drawing.Size(160, 32)
        Me.lblArmor4.TabIndex = 13
        Me.lblArmor4.Text = "( Mystic - $3000 )"
        Me.lblArmor4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArmor3
        '
        Me.lblArmor3.BackColor = System.Drawing.Color.Transparent
        Me.lblArmor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmor3.ForeColor = System.Drawing.Color.Black
        Me.lblArmor3.Location = New System.Drawing.Point(240, 144)
        Me.lblArmor3.Name = "lblArmor3"
        Me.lblArmor3.Size = New System.Drawing.Size(160, 32)
        Me.lblArmor3.TabIndex = 12
        Me.lblArmor3.Text = "( Full - $800 )"
        Me.lblArmor3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArmor2
        '
        Me.lblArmor2.BackColor = System.Drawing.Color.Transparent
        Me.lblArmor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmor2.ForeColor = System.Drawing.Color.Black
        Me.lblArmor2.Location = New System.Drawing.Point(240, 104)
        Me.lblArmor2.Name = "lblArmor2"
        Me.lblArmor2.Size = New System.Drawing.Size(160, 32)
        Me.lblArmor2.TabIndex = 11
        Me.lblArmor2.Text = "( Light - $200 )"
        Me.lblArmor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArmor1
        '
        Me.lblArmor1.BackColor = System.Drawing.Color.Transparent
        Me.lblArmor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmor1.ForeColor = System.Drawing.Color.Black
        Me.lblArmor1.Location = New System.Drawing.Point(240, 64)
        Me.lblArmor1.Name = "lblArmor1"
        Me.lblArmor1.Size = New System.Drawing.Size(160, 32)
        Me.lblArmor1.TabIndex = 10
        Me.lblArmor1.Text = "( Leather - $60 )"
        Me.lblArmor1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReturn
        '
        Me.lblReturn.BackColor = System.Drawing.Color.Transparent
        Me.lblReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReturn.ForeColor = System.Drawing.Color.Black
        Me.lblReturn.Location = New System.Drawing.Point(528, 320)
        Me.lblReturn.Name = "lblReturn"
        Me.lblReturn.Size = New System.Drawing.Size(152, 24)
        Me.lblReturn.TabIndex = 9
        Me.lblReturn.Text = "( Return )"
        Me.lblReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 32)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Claws"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClaw4
        '
        Me.lblClaw4.BackColor = System.Drawing.Color.Transparent
        Me.lblClaw4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaw4.ForeColor = System.Drawing.Color.Black
        Me.lblClaw4.Location = New System.Drawing.Point(16, 184)
        Me.lblClaw4.Name = "lblClaw4"
        Me.lblClaw4.Size = New System.Drawing.Size(152, 32)
        Me.lblClaw4.TabIndex = 4
        Me.lblClaw4.Text = "( Mystic - $2000 )"
        Me.lblClaw4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClaw3
        '
        Me.lblClaw3.BackColor = System.Drawing.Color.Transparent
        Me.lblClaw3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaw3.ForeColor = System.Drawing.Color.Black
        Me.lblClaw3.Location = New System.Drawing.Point(16, 144)
        Me.lblClaw3.Name = "lblClaw3"
        Me.lblClaw3.Size = New System.Drawing.Size(152, 32)
        Me.lblClaw3.TabIndex = 2
        Me.lblClaw3.Text = "( Iron - $350 )"
        Me.lblClaw3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClaw2
        '
        Me.lblClaw2.BackColor = System.Drawing.Color.Transparent
        Me.lblClaw2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaw2.ForeColor = System.Drawing.Color.Black
        Me.lblClaw2.Location = New System.Drawing.Point(16, 104)
        Me.lblClaw2.Name = "lblClaw2"
        Me.lblClaw2.Size = New System.Drawing.Size(152, 32)
        Me.lblClaw2.TabIndex = 1
        Me.lblClaw2.Text = "( Wooden - $100 )"
        Me.lblClaw2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClaw1
        '
        Me.lblClaw1.BackColor = System.Drawing.Color.Transparent
        Me.lblClaw1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaw1.ForeColor = System.Drawing.Color.Black
        Me.lblClaw1.Location = New System.Drawing.Point(16, 64)
        Me.lblClaw1.Name = "lblClaw1"
        Me.lblClaw1.Size = New System.Drawing.Size(152, 32)
        Me.lblClaw1.TabIndex = 0
        Me.lblClaw1.Text = "( Leather - $35 )"
        Me.lblClaw1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmBuyEquipment
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(712, 376)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBuyEquipment"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelmet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelmet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelmet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelmet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClaw4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClaw3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClaw2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClaw1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblReturn As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents picHelmet4 As System.Windows.Forms.PictureBox
    Friend WithEvents picHelmet3 As System.Windows.Forms.PictureBox
    Friend WithEvents picHelmet2 As System.Windows.Forms.PictureBox
    Friend WithEvents picHelmet1 As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor4 As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor2 As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor1 As System.Windows.Forms.PictureBox
    Friend WithEvents picClaw4 As System.Windows.Forms.PictureBox
    Friend WithEvents picClaw3 As System.Windows.Forms.PictureBox
    Friend WithEvents picClaw2 As System.Windows.Forms.PictureBox
    Friend WithEvents picClaw1 As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHelmet4 As System.Windows.Forms.Label
    Friend WithEvents lblHelmet3 As System.Windows.Forms.Label
    Friend WithEvents lblHelmet1 As System.Windows.Forms.Label
    Friend WithEvents lblArmor4 As System.Windows.Forms.Label
    Friend WithEvents lblArmor3 As System.Windows.Forms.Label
    Friend WithEvents lblArmor2 As System.Windows.Forms.Label
    Friend WithEvents lblArmor1 As System.Windows.Forms.Label
    Friend WithEvents lblClaw4 As System.Windows.Forms.Label
    Friend WithEvents lblClaw3 As System.Windows.Forms.Label
    Friend WithEvents lblClaw2 As System.Windows.Forms.Label
    Friend WithEvents lblClaw1 As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblHelmet2 As System.Windows.Forms.Label
    Friend WithEvents lblCash As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatusScreen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStatusScreen))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.picMedal3 = New System.Windows.Forms.PictureBox
        Me.picMedal2 = New System.Windows.Forms.PictureBox
        Me.picMedal1 = New System.Windows.Forms.PictureBox
        Me.lblItem8 = New System.Windows.Forms.Label
        Me.lblItem7 = New System.Windows.Forms.Label
        Me.lblItem6 = New System.Windows.Forms.Label
        Me.lblItem5 = New System.Windows.Forms.Label
        Me.lblItem4 = New System.Windows.Forms.Label
        Me.lblItem3 = New System.Windows.Forms.Label
        Me.lblItem2 = New System.Windows.Forms.Label
        Me.lblItem1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lblName12 = New System.Windows.Forms.Label
        Me.picChicken12 = New System.Windows.Forms.PictureBox
        Me.lblName11 = New System.Windows.Forms.Label
        Me.picChicken11 = New System.Windows.Forms.PictureBox
        Me.lblName10 = New System.Windows.Forms.Label
        Me.picChicken10 = New System.Windows.Forms.PictureBox
        Me.lblWins = New System.Windows.Forms.Label
        Me.lblChests = New System.Windows.Forms.Label
        Me.lblCash = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblName9 = New System.Windows.Forms.Label
        Me.picChicken9 = New System.Windows.Forms.PictureBox
        Me.lblName8 = New System.Windows.Forms.Label
        Me.picChicken8 = New System.Windows.Forms.PictureBox
        Me.lblName5 = New System.Windows.Forms.Label
        Me.lblName6 = New System.Windows.Forms.Label
        Me.lblName3 = New System.Windows.Forms.Label
        Me.lblName7 = New System.Windows.Forms.Label
        Me.lblName4 = New System.Windows.Forms.Label
        Me.lblName2 = New System.Windows.Forms.Label
        Me.lblName1 = New System.Windows.Forms.Label
        Me.lblAbility3 = New System.Windows.Forms.Label
        Me.lblAbility2 = New System.Windows.Forms.Label
        Me.lblAbility1 = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.lblOk = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.picChicken7 = New System.Windows.Forms.PictureBox
        Me.picChicken6 = New System.Windows.Forms.PictureBox
        Me.picChicken5 = New System.Windows.Forms.PictureBox
        Me.picChicken4 = New System.Windows.Forms.PictureBox
        Me.picChicken2 = New System.Windows.Forms.PictureBox
        Me.picChicken1 = New System.Windows.Forms.PictureBox
        Me.picChicken3 = New System.Windows.Forms.PictureBox
        Me.lblReport = New System.Windows.Forms.LinkLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.picMedal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMedal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMedal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.picMedal3)
        Me.Panel1.Controls.Add(Me.picMedal2)
        Me.Panel1.Controls.Add(Me.picMedal1)
        Me.Panel1.Controls.Add(Me.lblItem8)
        Me.Panel1.Controls.Add(Me.lblItem7)
        Me.Panel1.Controls.Add(Me.lblItem6)
        Me.Panel1.Controls.Add(Me.lblItem5)
        Me.Panel1.Controls.Add(Me.lblItem4)
        Me.Panel1.Controls.Add(Me.lblItem3)
        Me.Panel1.Controls.Add(Me.lblItem2)
        Me.Panel1.Controls.Add(Me.lblItem1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.lblName12)
        Me.Panel1.Controls.Add(Me.picChicken12)
        Me.Panel1.Controls.Add(Me.lblName11)
        Me.Panel1.Controls.Add(Me.picChicken11)
        Me.Panel1.Controls.Add(Me.lblName10)
        Me.Panel1.Controls.Add(Me.picChicken10)
        Me.Panel1.Controls.Add(Me.lblWins)
        Me.Panel1.Controls.Add(Me.lblChests)
        Me.Panel1.Controls.Add(Me.lblCash)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblName9)
        Me.Panel1.Controls.Add(Me.picChicken9)
        Me.Panel1.Controls.Add(Me.lblName8)
        Me.Panel1.Controls.Add(Me.picChicken8)
        Me.Panel1.Controls.Add(Me.lblName5)
        Me.Panel1.Controls.Add(Me.lblName6)
        Me.Panel1.Controls.Add(Me.lblName3)
        Me.Panel1.Controls.Add(Me.lblName7)
        Me.Panel1.Controls.Add(Me.lblName4)
        Me.Panel1.Controls.Add(Me.lblName2)
        Me.Panel1.Controls.Add(Me.lblName1)
        Me.Panel1.Controls.Add(Me.lblAbility3)
        Me.Panel1.Controls.Add(Me.lblAbility2)
        Me.Panel1.Controls.Add(Me.lblAbility1)
        Me.Panel1.Controls.Add(Me.lblDescription)
        Me.Panel1.Controls.Add(Me.lblOk)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.PictureBox15)
        Me.Panel1.Controls.Add(Me.picChicken7)
        Me.Panel1.Controls.Add(Me.picChicken6)
        Me.Panel1.Controls.Add(Me.picChicken5)
        Me.Panel1.Controls.Add(Me.picChicken4)
        Me.Panel1.Controls.Add(Me.picChicken2)
        Me.Panel1.Controls.Add(Me.picChicken1)
        Me.Panel1.Controls.Add(Me.picChicken3)
        Me.Panel1.Controls.Add(Me.lblReport)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 550)
        Me.Panel1.TabIndex = 78
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(130, 520)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 24)
        Me.Label3.TabIndex = 121
        Me.Label3.Text = "Medals Earned:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picMedal3
        '
        Me.picMedal3.BackColor = System.Drawing.Color.Transparent
        Me.picMedal3.Image = CType(resources.GetObject("picMedal3.Image"), System.Drawing.Image)
        Me.picMedal3.Location = New System.Drawing.Point(312, 520)
        Me.picMedal3.Name = "picMedal3"
        Me.picMedal3.Size = New System.Drawing.Size(24, 24)
        Me.picMedal3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMedal3.TabIndex = 120
        Me.picMedal3.TabStop = False
        Me.picMedal3.Visible = False
        '
        'picMedal2
        '
        Me.picMedal2.BackColor = System.Drawing.Color.Transparent
        Me.picMedal2.Image = CType(resources.GetObject("picMedal2.Image"), System.Drawing.Image)
        Me.picMedal2.Location = New System.Drawing.Point(280, 520)
        Me.picMedal2.Name = "picMedal2"
        Me.picMedal2.Size = New System.Drawing.Size(24, 24)
        Me.picMedal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMedal2.TabIndex = 119
        Me.picMedal2.TabStop = False
        Me.picMedal2.Visible = False
        '
        'picMedal1
        '
        Me.picMedal1.BackColor = System.Drawing.Color.Transparent
        Me.picMedal1.Image = CType(resources.GetObject("picMedal1.Image"), System.Drawing.Image)
        Me.picMedal1.Location = New System.Drawing.Point(248, 520)
        Me.picMedal1.Name = "picMedal1"
        Me.picMedal1.Size = New System.Drawing.Size(24, 24)
        Me.picMedal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMedal1.TabIndex = 118
        Me.picMedal1.TabStop = False
        Me.picMedal1.Visible = False
        '
        'lblItem8
        '
        Me.lblItem8.BackColor = System.Drawing.Color.Transparent
        Me.lblItem8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem8.ForeColor = System.Drawing.Color.Black
        Me.lblItem8.Location = New System.Drawing.Point(312, 488)
        Me.lblItem8.Name = "lblItem8"
        Me.lblItem8.Size = New System.Drawing.Size(24, 24)
        Me.lblItem8.TabIndex = 117
        Me.lblItem8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem7
        '
        Me.lblItem7.BackColor = System.Drawing.Color.Transparent
        Me.lblItem7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem7.ForeColor = System.Drawing.Color.Black
        Me.lblItem7.Location = New System.Drawing.Point(240, 488)
        Me.lblItem7.Name = "lblItem7"
        Me.lblItem7.Size = New System.Drawing.Size(24, 24)
        Me.lblItem7.TabIndex = 116
        Me.lblItem7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem6
        '
        Me.lblItem6.BackColor = System.Drawing.Color.Transparent
        Me.lblItem6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem6.ForeColor = System.Drawing.Color.Black
        Me.lblItem6.Location = New System.Drawing.Point(168, 488)
        Me.lblItem6.Name = "lblItem6"
        Me.lblItem6.Size = New System.Drawing.Size(24, 24)
        Me.lblItem6.TabIndex = 115
        Me.lblItem6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem5
        '
        Me.lblItem5.BackColor = System.Drawing.Color.Transparent
        Me.lblItem5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem5.ForeColor = System.Drawing.Color.Black
        Me.lblItem5.Location = New System.Drawing.Point(328, 456)
        Me.lblItem5.Name = "lblItem5"
        Me.lblItem5.Size = New System.Drawing.Size(24, 24)
        Me.lblItem5.TabIndex = 114
        Me.lblItem5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem4
        '
        Me.lblItem4.BackColor = System.Drawing.Color.Transparent
        Me.lblItem4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem4.ForeColor = System.Drawing.Color.Black
        Me.lblItem4.Location = New System.Drawing.Point(256, 456)
        Me.lblItem4.Name = "lblItem4"
        Me.lblItem4.Size = New System.Drawing.Size(24, 24)
        Me.lblItem4.TabIndex = 113
        Me.lblItem4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem3
        '
        Me.lblItem3.BackColor = System.Drawing.Color.Transparent
        Me.lblItem3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem3.ForeColor = System.Drawing.Color.Black
        Me.lblItem3.Location = New System.Drawing.Point(184, 456)
        Me.lblItem3.Name = "lblItem3"
        Me.lblItem3.Size = New System.Drawing.Size(24, 24)
        Me.lblItem3.TabIndex = 112
        Me.lblItem3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem2
        '
        Me.lblItem2.BackColor = System.Drawing.Color.Transparent
        Me.lblItem2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem2.ForeColor = System.Drawing.Color.Black
        Me.lblItem2.Location = New System.Drawing.Point(112, 456)
        Me.lblItem2.Name = "lblItem2"
        Me.lblItem2.Size = New System.Drawing.Size(24, 24)
        Me.lblItem2.TabIndex = 111
        Me.lblItem2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem1
        '
        Me.lblItem1.BackColor = System.Drawing.Color.Transparent
        Me.lblItem1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem1.ForeColor = System.Drawing.Color.Black
        Me.lblItem1.Location = New System.Drawing.Point(40, 456)
        Me.lblItem1.Name = "lblItem1"
        Me.lblItem1.Size = New System.Drawing.Size(24, 24)
        Me.lblItem1.TabIndex = 110
        Me.lblItem1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(16, 456)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 108
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(232, 456)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 107
        Me.PictureBox4.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Location = New System.Drawing.Point(144, 488)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 106
        Me.PictureBox6.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Location = New System.Drawing.Point(288, 488)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 105
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Location = New System.Drawing.Point(216, 488)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 104
        Me.PictureBox7.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(304, 456)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 103
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(160, 456)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 102
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(88, 456)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 101
        Me.PictureBox2.TabStop = False
        '
        'lblName12
        '
        Me.lblName12.BackColor = System.Drawing.Color.Transparent
        Me.lblName12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName12.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName12.Location = New System.Drawing.Point(688, 504)
        Me.lblName12.Name = "lblName12"
        Me.lblName12.Size = New System.Drawing.Size(64, 16)
        Me.lblName12.TabIndex = 100
        Me.lblName12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picChicken12
        '
        Me.picChicken12.BackColor = System.Drawing.Color.Transparent
        Me.picChicken12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken12.Location = New System.Drawing.Point(688, 440)
        Me.picChicken12.Name = "picChicken12"
        Me.picChicken12.Size = New System.Drawing.Size(64, 64)
        Me.picChicken12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken12.TabIndex = 99
        Me.picChicken12.TabStop = False
        '
        'lblName11
        '
        Me.lblName11.BackColor = System.Drawing.Color.Transparent
        Me.lblName11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName11.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName11.Location = New System.Drawing.Point(560, 504)
        Me.lblName11.Name = "lblName11"
        Me.lblName11.Size = New System.Drawing.Size(64, 16)
        Me.lblName11.TabIndex = 98
        Me.lblName11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picChicken11
        '
        Me.picChicken11.BackColor = System.Drawing.Color.Transparent
        Me.picChicken11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken11.Location = New System.Drawing.Point(560, 440)
        Me.picChicken11.Name = "picChicken11"
        Me.picChicken11.Size = New System.Drawing.Size(64, 64)
        Me.picChicken11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken11.TabIndex = 97
        Me.picChicken11.TabStop = False
        '
        'lblName10
        '
        Me.lblName10.BackColor = System.Drawing.Color.Transparent
        Me.lblName10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName10.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName10.Location = New System.Drawing.Point(432, 504)
        Me.lblName10.Name = "lblName10"
        Me.lblName10.Size = New System.Drawing.Size(64, 16)
        Me.lblName10.TabIndex = 96
        Me.lblName10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picChicken10
        '
        Me.picChicken10.BackColor = System.Drawing.Color.Transparent
        Me.picChicken10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken10.Location = New System.Drawing.Point(432, 440)
        Me.picChicken10.Name = "picChicken10"
        Me.picChicken10.Size = New System.Drawing.Size(64, 64)
        Me.picChicken10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken10.TabIndex = 95
        Me.picChicken10.TabStop = False
        '
        'lblWins
        '
        Me.lblWins.BackColor = System.Drawing.Color.Transparent
        Me.lblWins.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWins.ForeColor = System.Drawing.Color.Black
        Me.lblWins.Location = New System.Drawing.Point(16, 424)
        Me.lblWins.Name = "lblWins"
        Me.lblWins.Size = New System.Drawing.Size(344, 24)
        Me.lblWins.TabIndex = 93
        '
        'lblChests
        '
        Me.lblChests.BackColor = System.Drawing.Color.Transparent
        Me.lblChests.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChests.ForeColor = System.Drawing.Color.Black
        Me.lblChests.Location = New System.Drawing.Point(16, 400)
        Me.lblChests.Name = "lblChests"
        Me.lblChests.Size = New System.Drawing.Size(344, 24)
        Me.lblChests.TabIndex = 92
        '
        'lblCash
        '
        Me.lblCash.BackColor = System.Drawing.Color.Transparent
        Me.lblCash.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCash.ForeColor = System.Drawing.Color.Black
        Me.lblCash.Location = New System.Drawing.Point(16, 376)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(184, 24)
        Me.lblCash.TabIndex = 90
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 352)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(344, 24)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "~~~ Rank, Money, and Status ~~~"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName9
        '
        Me.lblName9.BackColor = System.Drawing.Color.Transparent
        Me.lblName9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName9.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName9.Location = New System.Drawing.Point(688, 400)
        Me.lblName9.Name = "lblName9"
        Me.lblName9.Size = New System.Drawing.Size(64, 16)
        Me.lblName9.TabIndex = 88
        Me.lblName9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picChicken9
        '
        Me.picChicken9.BackColor = System.Drawing.Color.Transparent
        Me.picChicken9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken9.Location = New System.Drawing.Point(688, 336)
        Me.picChicken9.Name = "picChicken9"
        Me.picChicken9.Size = New System.Drawing.Size(64, 64)
        Me.picChicken9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken9.TabIndex = 87
        Me.picChicken9.TabStop = False
        '
        'lblName8
        '
        Me.lblName8.BackColor = System.Drawing.Color.Transparent
        Me.lblName8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName8.Location = New System.Drawing.Point(560, 400)
        Me.lblName8.Name = "lblName8"
        Me.lblName8.Size = New System.Drawing.Size(64, 16)
        Me.lblName8.TabIndex = 86
        Me.lblName8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picChicken8
        '
        Me.picChicken8.BackColor = System.Drawing.Color.Transparent
        Me.picChicken8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken8.Location = New System.Drawing.Point(560, 336)
        Me.picChicken8.Name = "picChicken8"
        Me.picChicken8.Size = New System.Drawing.Size(64, 64)
        Me.picChicken8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken8.TabIndex = 85
        Me.picChicken8.TabStop = False
        '
        'lblName5
        '
        Me.lblName5.BackColor = System.Drawing.Color.Transparent
        Me.lblName5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName5.Location = New System.Drawing.Point(560, 296)
        Me.lblName5.Name = "lblName5"
        Me.lblName5.Size = New System.Drawing.Size(64, 16)
        Me.lblName5.TabIndex = 83
        Me.lblName5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName6
        '
        Me.lblName6.BackColor = System.Drawing.Color.Transparent
        Me.lblName6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName6.Location = New System.Drawing.Point(688, 296)
        Me.lblName6.Name = "lblName6"
        Me.lblName6.Size = New System.Drawing.Size(64, 16)
        Me.lblName6.TabIndex = 82
        Me.lblName6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName3
        '
        Me.lblName3.BackColor = System.Drawing.Color.Transparent
        Me.lblName3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName3.Location = New System.Drawing.Point(688, 192)
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Size = New System.Drawing.Size(64, 16)
        Me.lblName3.TabIndex = 81
        Me.lblName3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName7
        '
        Me.lblName7.BackColor = System.Drawing.Color.Transparent
        Me.lblName7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName7.Location = New System.Drawing.Point(432, 400)
        Me.lblName7.Name = "lblName7"
        Me.lblName7.Size = New System.Drawing.Size(64, 16)
        Me.lblName7.TabIndex = 79
        Me.lblName7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName4
        '
        Me.lblName4.BackColor = System.Drawing.Color.Transparent
        Me.lblName4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName4.Location = New System.Drawing.Point(432, 296)
        Me.lblName4.Name = "lblName4"
        Me.lblName4.Size = New System.Drawing.Size(64, 16)
        Me.lblName4.TabIndex = 78
        Me.lblName4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName2
        '
        Me.lblName2.BackColor = System.Drawing.Color.Transparent
        Me.lblName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName2.Location = New System.Drawing.Point(560, 192)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(64, 16)
        Me.lblName2.TabIndex = 77
        Me.lblName2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName1
        '
        Me.lblName1.BackColor = System.Drawing.Color.Transparent
        Me.lblName1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblName1.Location = New System.Drawing.Point(432, 192)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(64, 16)
        Me.lblName1.TabIndex = 76
        Me.lblName1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAbility3
        '
        Me.lblAbility3.BackColor = System.Drawing.Color.Transparent
        Me.lblAbility3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbility3.ForeColor = System.Drawing.Color.Black
        Me.lblAbility3.Location = New System.Drawing.Point(16, 296)
        Me.lblAbility3.Name = "lblAbility3"
        Me.lblAbility3.Size = New System.Drawing.Size(344, 40)
        Me.lblAbility3.TabIndex = 75
        '
        'lblAbility2
        '
        Me.lblAbility2.BackColor = System.Drawing.Color.Transparent
        Me.lblAbility2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbility2.ForeColor = System.Drawing.Color.Black
        Me.lblAbility2.Location = New System.Drawing.Point(16, 248)
        Me.lblAbility2.Name = "lblAbility2"
        Me.lblAbility2.Size = New System.Drawing.Size(344, 40)
        Me.lblAbility2.TabIndex = 74
        '
        'lblAbility1
        '
        Me.lblAbility1.BackColor = System.Drawing.Color.Transparent
        Me.lblAbility1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbility1.ForeColor = System.Drawing.Color.Black
        Me.lblAbility1.Location = New System.Drawing.Point(16, 200)
        Me.lblAbility1.Name = "lblAbility1"
        Me.lblAbility1.Size = New System.Drawing.Size(344, 40)
        Me.lblAbility1.TabIndex = 73
        '
        'lblDescription
        '
        Me.lblDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblDescription.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.ForeColor = System.Drawing.Color.Black
        Me.lblDescription.Location = New System.Drawing.Point(104, 128)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(256, 64)
        Me.lblDescription.TabIndex = 72
        '
        'lblOk
        '
        Me.lblOk.BackColor = System.Drawing.Color.Transparent
        Me.lblOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOk.ForeColor = System.Drawing.Color.Black
        Me.lblOk.Location = New System.Drawing.Point(16, 504)
        Me.lblOk.Name = "lblOk"
        Me.lblOk.Size = New System.Drawing.Size(80, 32)
        Me.lblOk.TabIndex = 69
        Me.lblOk.Text = "( Ok )"
        Me.lblOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(344, 24)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "~~~ Trainer Description and Abilities ~~~"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Crimson
        Me.lblTitle.Location = New System.Drawing.Point(416, 24)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(352, 64)
        Me.lblTitle.TabIndex = 59
        Me.lblTitle.Text = "Status"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(16, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(344, 72)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(24, 128)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 54
        Me.PictureBox15.TabStop = False
        '
        'picChicken7
        '
        Me.picChicken7.BackColor = System.Drawing.Color.Transparent
        Me.picChicken7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken7.Location = New System.Drawing.Point(432, 336)
        Me.picChicken7.Name = "picChicken7"
        Me.picChicken7.Size = New System.Drawing.Size(64, 64)
        Me.picChicken7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken7.TabIndex = 42
        Me.picChicken7.TabStop = False
        '
        'picChicken6
        '
        Me.picChicken6.BackColor = System.Drawing.Color.Transparent
        Me.picChicken6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken6.Location = New System.Drawing.Point(688, 232)
        Me.picChicken6.Name = "picChicken6"
        Me.picChicken6.Size = New System.Drawing.Size(64, 64)
        Me.picChicken6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken6.TabIndex = 40
        Me.picChicken6.TabStop = False
        '
        'picChicken5
        '
        Me.picChicken5.BackColor = System.Drawing.Color.Transparent
        Me.picChicken5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken5.Location = New System.Drawing.Point(560, 232)
        Me.picChicken5.Name = "picChicken5"
        Me.picChicken5.Size = New System.Drawing.Size(64, 64)
        Me.picChicken5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken5.TabIndex = 38
        Me.picChicken5.TabStop = False
        '
        'picChicken4
        '
        Me.picChicken4.BackColor = System.Drawing.Color.Transparent
        Me.picChicken4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken4.Location = New System.Drawing.Point(432, 232)
        Me.picChicken4.Name = "picChicken4"
        Me.picChicken4.Size = New System.Drawing.Size(64, 64)
        Me.picChicken4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken4.TabIndex = 36
        Me.picChicken4.TabStop = False
        '
        'picChicken2
        '
        Me.picChicken2.BackColor = System.Drawing.Color.Transparent
        Me.picChicken2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken2.Location = New System.Drawing.Point(560, 128)
        Me.picChicken2.Name = "picChicken2"
        Me.picChicken2.Size = New System.Drawing.Size(64, 64)
        Me.picChicken2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken2.TabIndex = 34
        Me.picChicken2.TabStop = False
        '
        'picChicken1
        '
        Me.picChicken1.BackColor = System.Drawing.Color.Transparent
        Me.picChicken1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken1.Location = New System.Drawing.Point(432, 128)
        Me.picChicken1.Name = "picChicken1"
        Me.picChicken1.Size = New System.Drawing.Size(64, 64)
        Me.picChicken1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken1.TabIndex = 32
        Me.picChicken1.TabStop = False
        '
        'picChicken3
        '
        Me.picChicken3.BackColor = System.Drawing.Color.Transparent
        Me.picChicken3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken3.Location = New System.Drawing.Point(688, 128)
        Me.picChicken3.Name = "picChicken3"
        Me.picChicken3.Size = New System.Drawing.Size(64, 64)
        Me.picChicken3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picChicken3.TabIndex = 21
        Me.picChicken3.TabStop = False
        '
        'lblReport
        '
        Me.lblReport.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.lblReport.BackColor = System.Drawing.Color.Transparent
        Me.lblReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport.Location = New System.Drawing.Point(472, 528)
        Me.lblReport.Name = "lblReport"
        Me.lblReport.Size = New System.Drawing.Size(248, 16)
        Me.lblReport.TabIndex = 125
        Me.lblReport.TabStop = True
        Me.lblReport.Text = "Generate an HTML character and chicken report"
        Me.lblReport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 568)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(800, 39)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "Character Status Screen"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Firebrick
        Me.Label4.Location = New System.Drawing.Point(29, 552)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(723, 16)
        Me.Label4.TabIndex = 126
        Me.Label4.Text = "This screen shows information about your trainer, such as how many items you have.  To view a chicken click on its protrait."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmStatusScreen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label5)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmStatusScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        CType(Me.picMedal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMedal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMedal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblName3 As System.Windows.Forms.Label
    Friend WithEvents lblName4 As System.Windows.Forms.Label
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents lblAbility3 As System.Windows.Forms.Label
    Friend WithEvents lblAbility2 As System.Windows.Forms.Label
    Friend WithEvents lblAbility1 As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblName9 As System.Windows.Forms.Label
    Friend WithEvents lblName8 As System.Windows.Forms.Label
    Friend WithEvents lblName5 As System.Windows.Forms.Label
    Friend WithEvents lblName6 As System.Windows.Forms.Label
    Friend WithEvents lblName7 As System.Windows.Forms.Label
    Friend WithEvents picChicken9 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken8 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken7 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken6 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken5 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken4 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken2 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken1 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblOk As System.Windows.Forms.Label
    Friend WithEvents lblName12 As System.Windows.Forms.Label
    Friend WithEvents picChicken12 As System.Windows.Forms.PictureBox
    Friend WithEvents lblName11 As System.Windows.Forms.Label
    Friend WithEvents picChicken11 As System.Windows.Forms.PictureBox
    Friend WithEvents lblName10 As System.Windows.Forms.Label
    Friend WithEvents picChicken10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblWins As System.Windows.Forms.Label
    Friend WithEvents lblChests As System.Windows.Forms.Label
    Friend WithEvents lblCash As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblItem1 As System.Windows.Forms.Label
    Friend WithEvents lblItem2 As System.Windows.Forms.Label
    Friend WithEvents lblItem3 As System.Windows.Forms.Label
    Friend WithEvents lblItem4 As System.Windows.Forms.Label
    Friend WithEvents lblItem5 As System.Windows.Forms.Label
    Friend WithEvents lblItem6 As System.Windows.Forms.Label
    Friend WithEvents lblItem7 As System.Windows.Forms.Label
    Friend WithEvents lblItem8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents picMedal3 As System.Windows.Forms.PictureBox
    Friend WithEvents picMedal2 As System.Windows.Forms.PictureBox
    Friend WithEvents picMedal1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblReport As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class

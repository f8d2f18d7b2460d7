<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTournamentScreen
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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents picArea As System.Windows.Forms.PictureBox
    Friend WithEvents lblOK As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblDifficulty As System.Windows.Forms.Label
    Friend WithEvents lblExp As System.Windows.Forms.Label
    Friend WithEvents lblCash As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents picMedal3 As System.Windows.Forms.PictureBox
    Friend WithEvents picMedal2 As System.Windows.Forms.PictureBox
    Friend WithEvents picMedal1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTournamentScreen))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblName = New System.Windows.Forms.Label
        Me.picTileArrowLeft = New System.Windows.Forms.PictureBox
        Me.picTileArrowRight = New System.Windows.Forms.PictureBox
        Me.picChicken = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblName2 = New System.Windows.Forms.Label
        Me.lblCash = New System.Windows.Forms.Label
        Me.lblOK = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.lblDifficulty = New System.Windows.Forms.Label
        Me.lblExp = New System.Windows.Forms.Label
        Me.picArea = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.picMedal3 = New System.Windows.Forms.PictureBox
        Me.picMedal2 = New System.Windows.Forms.PictureBox
        Me.picMedal1 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMedal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMedal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMedal1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.picMedal3)
        Me.Panel1.Controls.Add(Me.picMedal2)
        Me.Panel1.Controls.Add(Me.picMedal1)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft)
        Me.Panel1.Controls.Add(Me.picTileArrowRight)
        Me.Panel1.Controls.Add(Me.picChicken)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblName2)
        Me.Panel1.Controls.Add(Me.lblCash)
        Me.Panel1.Controls.Add(Me.lblOK)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.lblDescription)
        Me.Panel1.Controls.Add(Me.lblDifficulty)
        Me.Panel1.Controls.Add(Me.lblExp)
        Me.Panel1.Controls.Add(Me.picArea)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(432, 520)
        Me.Panel1.TabIndex = 3
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Red
        Me.lblName.Location = New System.Drawing.Point(48, 464)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(152, 24)
        Me.lblName.TabIndex = 130
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picTileArrowLeft
        '
        Me.picTileArrowLeft.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft.Location = New System.Drawing.Point(48, 416)
        Me.picTileArrowLeft.Name = "picTileArrowLeft"
        Me.picTileArrowLeft.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft.TabIndex = 129
        Me.picTileArrowLeft.TabStop = False
        '
        'picTileArrowRight
        '
        Me.picTileArrowRight.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight.Location = New System.Drawing.Point(168, 416)
        Me.picTileArrowRight.Name = "picTileArrowRight"
        Me.picTileArrowRight.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight.TabIndex = 128
        Me.picTileArrowRight.TabStop = False
        '
        'picChicken
        '
        Me.picChicken.BackColor = System.Drawing.Color.Transparent
        Me.picChicken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken.Location = New System.Drawing.Point(96, 408)
        Me.picChicken.Name = "picChicken"
        Me.picChicken.Size = New System.Drawing.Size(56, 48)
        Me.picChicken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken.TabIndex = 127
        Me.picChicken.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(32, 376)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 24)
        Me.Label5.TabIndex = 126
        Me.Label5.Text = "~~~Choose Chicken ~~~"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName2
        '
        Me.lblName2.BackColor = System.Drawing.Color.Transparent
        Me.lblName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName2.ForeColor = System.Drawing.Color.Black
        Me.lblName2.Location = New System.Drawing.Point(24, 280)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(384, 16)
        Me.lblName2.TabIndex = 92
        Me.lblName2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCash
        '
        Me.lblCash.BackColor = System.Drawing.Color.Transparent
        Me.lblCash.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCash.ForeColor = System.Drawing.Color.Black
        Me.lblCash.Location = New System.Drawing.Point(24, 352)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(200, 16)
        Me.lblCash.TabIndex = 91
        '
        'lblOK
        '
        Me.lblOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblOK.BackColor = System.Drawing.Color.Transparent
        Me.lblOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOK.Location = New System.Drawing.Point(24, 488)
        Me.lblOK.Name = "lblOK"
        Me.lblOK.Size = New System.Drawing.Size(89, 24)
        Me.lblOK.TabIndex = 90
        Me.lblOK.Text = "( Enter )"
        Me.lblOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(296, 488)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 89
        Me.Label14.Text = "( Cancel )"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDescription
        '
        Me.lblDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblDescription.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.ForeColor = System.Drawing.Color.Black
        Me.lblDescription.Location = New System.Drawing.Point(230, 328)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(186, 136)
        Me.lblDescription.TabIndex = 88
        '
        'lblDifficulty
        '
        Me.lblDifficulty.BackColor = System.Drawing.Color.Transparent
        Me.lblDifficulty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDifficulty.ForeColor = System.Drawing.Color.Black
        Me.lblDifficulty.Location = New System.Drawing.Point(24, 328)
        Me.lblDifficulty.Name = "lblDifficulty"
        Me.lblDifficulty.Size = New System.Drawing.Size(200, 16)
        Me.lblDifficulty.TabIndex = 87
        '
        'lblExp
        '
        Me.lblExp.BackColor = System.Drawing.Color.Transparent
        Me.lblExp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExp.ForeColor = System.Drawing.Color.Black
        Me.lblExp.Location = New System.Drawing.Point(24, 304)
        Me.lblExp.Name = "lblExp"
        Me.lblExp.Size = New System.Drawing.Size(200, 16)
        Me.lblExp.TabIndex = 86
        '
        'picArea
        '
        Me.picArea.BackColor = System.Drawing.Color.Transparent
        Me.picArea.Location = New System.Drawing.Point(24, 56)
        Me.picArea.Name = "picArea"
        Me.picArea.Size = New System.Drawing.Size(384, 216)
        Me.picArea.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArea.TabIndex = 84
        Me.picArea.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(64, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(296, 32)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Welcome To The Tournament"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picMedal3
        '
        Me.picMedal3.BackColor = System.Drawing.Color.Transparent
        Me.picMedal3.Image = CType(resources.GetObject("picMedal3.Image"), System.Drawing.Image)
        Me.picMedal3.Location = New System.Drawing.Point(384, 440)
        Me.picMedal3.Name = "picMedal3"
        Me.picMedal3.Size = New System.Drawing.Size(24, 24)
        Me.picMedal3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMedal3.TabIndex = 133
        Me.picMedal3.TabStop = False
        Me.picMedal3.Visible = False
        '
        'picMedal2
        '
        Me.picMedal2.BackColor = System.Drawing.Color.Transparent
        Me.picMedal2.Image = CType(resources.GetObject("picMedal2.Image"), System.Drawing.Image)
        Me.picMedal2.Location = New System.Drawing.Point(384, 440)
        Me.picMedal2.Name = "picMedal2"
        Me.picMedal2.Size = New System.Drawing.Size(24, 24)
        Me.picMedal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMedal2.TabIndex = 132
        Me.picMedal2.TabStop = False
        Me.picMedal2.Visible = False
        '
        'picMedal1
        '
        Me.picMedal1.BackColor = System.Drawing.Color.Transparent
        Me.picMedal1.Image = CType(resources.GetObject("picMedal1.Image"), System.Drawing.Image)
        Me.picMedal1.Location = New System.Drawing.Point(384, 440)
        Me.picMedal1.Name = "picMedal1"
        Me.picMedal1.Size = New System.Drawing.Size(24, 24)
        Me.picMedal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMedal1.TabIndex = 131
        Me.picMedal1.TabStop = False
        Me.picMedal1.Visible = False
        '
        'frmTournamentScreen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(448, 536)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTournamentScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMedal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMedal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMedal1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

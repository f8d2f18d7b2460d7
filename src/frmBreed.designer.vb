<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBreed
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBreed))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCost = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblName2 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.picTileArrowLeft2 = New System.Windows.Forms.PictureBox()
        Me.picTileArrowRight2 = New System.Windows.Forms.PictureBox()
        Me.picChicken2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picTileArrowLeft = New System.Windows.Forms.PictureBox()
        Me.picTileArrowRight = New System.Windows.Forms.PictureBox()
        Me.picChicken = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblReturn = New System.Windows.Forms.Label()
        Me.lblBreed = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.picTileArrowLeft2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.lblCost)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblName2)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft2)
        Me.Panel1.Controls.Add(Me.picTileArrowRight2)
        Me.Panel1.Controls.Add(Me.picChicken2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft)
        Me.Panel1.Controls.Add(Me.picTileArrowRight)
        Me.Panel1.Controls.Add(Me.picChicken)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblReturn)
        Me.Panel1.Controls.Add(Me.lblBreed)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(520, 448)
        Me.Panel1.TabIndex = 4
        '
        'lblCost
        '
        Me.lblCost.BackColor = System.Drawing.Color.Transparent
        Me.lblCost.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCost.ForeColor = System.Drawing.Color.Red
        Me.lblCost.Location = New System.Drawing.Point(32, 192)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(448, 22)
        Me.lblCost.TabIndex = 149
        Me.lblCost.Text = "Breeding these two chickens will cost:"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(32, 328)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(456, 56)
        Me.Label8.TabIndex = 148
        Me.Label8.Text = "To begin, select two distinct chickens and click Breed.  The cost is based on what two chickens you breed.  Good luck with your new pet!  Remember that you cannot breed Robotic chickens!"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(32, 224)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(456, 96)
        Me.Label4.TabIndex = 146
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(199, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 32)
        Me.Label3.TabIndex = 145
        Me.Label3.Text = "+"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName2
        '
        Me.lblName2.BackColor = System.Drawing.Color.Transparent
        Me.lblName2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName2.ForeColor = System.Drawing.Color.Red
        Me.lblName2.Location = New System.Drawing.Point(320, 168)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(160, 16)
        Me.lblName2.TabIndex = 144
        Me.lblName2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Red
        Me.lblName.Location = New System.Drawing.Point(40, 168)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(160, 16)
        Me.lblName.TabIndex = 143
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picTileArrowLeft2
        '
        Me.picTileArrowLeft2.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft2.Location = New System.Drawing.Point(328, 120)
        Me.picTileArrowLeft2.Name = "picTileArrowLeft2"
        Me.picTileArrowLeft2.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft2.TabIndex = 142
        Me.picTileArrowLeft2.TabStop = False
        '
        'picTileArrowRight2
        '
        Me.picTileArrowRight2.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight2.Location = New System.Drawing.Point(448, 120)
        Me.picTileArrowRight2.Name = "picTileArrowRight2"
        Me.picTileArrowRight2.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight2.TabIndex = 141
        Me.picTileArrowRight2.TabStop = False
        '
        'picChicken2
        '
        Me.picChicken2.BackColor = System.Drawing.Color.Transparent
        Me.picChicken2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken2.Location = New System.Drawing.Point(376, 112)
        Me.picChicken2.Name = "picChicken2"
        Me.picChicken2.Size = New System.Drawing.Size(56, 48)
        Me.picChicken2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken2.TabIndex = 140
        Me.picChicken2.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(312, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 24)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = "~~~ Choose Chicken 2 ~~~"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picTileArrowLeft
        '
        Me.picTileArrowLeft.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft.Location = New System.Drawing.Point(41, 120)
        Me.picTileArrowLeft.Name = "picTileArrowLeft"
        Me.picTileArrowLeft.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft.TabIndex = 138
        Me.picTileArrowLeft.TabStop = False
        '
        'picTileArrowRight
        '
        Me.picTileArrowRight.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight.Location = New System.Drawing.Point(161, 120)
        Me.picTileArrowRight.Name = "picTileArrowRight"
        Me.picTileArrowRight.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight.TabIndex = 137
        Me.picTileArrowRight.TabStop = False
        '
        'picChicken
        '
        Me.picChicken.BackColor = System.Drawing.Color.Transparent
        Me.picChicken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken.Location = New System.Drawing.Point(89, 112)
        Me.picChicken.Name = "picChicken"
        Me.picChicken.Size = New System.Drawing.Size(56, 48)
        Me.picChicken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken.TabIndex = 136
        Me.picChicken.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(25, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 24)
        Me.Label5.TabIndex = 135
        Me.Label5.Text = "~~~ Choose Chicken 1 ~~~"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(128, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(272, 32)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Breeding Grounds"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReturn
        '
        Me.lblReturn.BackColor = System.Drawing.Color.Transparent
        Me.lblReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReturn.ForeColor = System.Drawing.Color.Black
        Me.lblReturn.Location = New System.Drawing.Point(368, 400)
        Me.lblReturn.Name = "lblReturn"
        Me.lblReturn.Size = New System.Drawing.Size(136, 32)
        Me.lblReturn.TabIndex = 6
        Me.lblReturn.Text = "( Return )"
        Me.lblReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBreed
        '
        Me.lblBreed.BackColor = System.Drawing.Color.Transparent
        Me.lblBreed.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBreed.ForeColor = System.Drawing.Color.Black
        Me.lblBreed.Location = New System.Drawing.Point(24, 400)
        Me.lblBreed.Name = "lblBreed"
        Me.lblBreed.Size = New System.Drawing.Size(136, 32)
        Me.lblBreed.TabIndex = 4
        Me.lblBreed.Text = "( Breed! )"
        Me.lblBreed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmBreed
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(536, 464)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmBreed"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBreed"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picTileArrowLeft2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblReturn As System.Windows.Forms.Label
    Friend WithEvents lblBreed As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight2 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents lblCost As System.Windows.Forms.Label
End Class

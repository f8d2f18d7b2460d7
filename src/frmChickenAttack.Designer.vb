<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChickenAttack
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

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblCancel As System.Windows.Forms.Label
    Friend WithEvents lblCapture As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAttack As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblAttack = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblCancel = New System.Windows.Forms.Label()
        Me.lblCapture = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.picTileArrowLeft = New System.Windows.Forms.PictureBox()
        Me.picTileArrowRight = New System.Windows.Forms.PictureBox()
        Me.picChicken = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.lblAttack)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.lblType)
        Me.Panel1.Controls.Add(Me.lblCancel)
        Me.Panel1.Controls.Add(Me.lblCapture)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft)
        Me.Panel1.Controls.Add(Me.picTileArrowRight)
        Me.Panel1.Controls.Add(Me.picChicken)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(376, 440)
        Me.Panel1.TabIndex = 9
        '
        'lblAttack
        '
        Me.lblAttack.BackColor = System.Drawing.Color.Transparent
        Me.lblAttack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttack.ForeColor = System.Drawing.Color.Red
        Me.lblAttack.Location = New System.Drawing.Point(16, 168)
        Me.lblAttack.Name = "lblAttack"
        Me.lblAttack.Size = New System.Drawing.Size(352, 12)
        Me.lblAttack.TabIndex = 146
        Me.lblAttack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(16, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 56)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "You have found a chicken, would you like to capture it?  If it is aggressive you " & _
            "will have to pick a chicken of your own and fight it first.  Afterwards it will b" & _
            "ecome yours but you have to revive it."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(48, 312)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(280, 12)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "Fight it against which of your chickens???"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.Color.Transparent
        Me.lblType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.Red
        Me.lblType.Location = New System.Drawing.Point(16, 128)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(352, 16)
        Me.lblType.TabIndex = 143
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCancel
        '
        Me.lblCancel.BackColor = System.Drawing.Color.Transparent
        Me.lblCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCancel.ForeColor = System.Drawing.Color.Black
        Me.lblCancel.Location = New System.Drawing.Point(48, 248)
        Me.lblCancel.Name = "lblCancel"
        Me.lblCancel.Size = New System.Drawing.Size(288, 32)
        Me.lblCancel.TabIndex = 142
        Me.lblCancel.Text = "( Leave It Alone )"
        Me.lblCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCapture
        '
        Me.lblCapture.BackColor = System.Drawing.Color.Transparent
        Me.lblCapture.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapture.ForeColor = System.Drawing.Color.Black
        Me.lblCapture.Location = New System.Drawing.Point(48, 208)
        Me.lblCapture.Name = "lblCapture"
        Me.lblCapture.Size = New System.Drawing.Size(288, 32)
        Me.lblCapture.TabIndex = 141
        Me.lblCapture.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Red
        Me.lblName.Location = New System.Drawing.Point(112, 416)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(160, 12)
        Me.lblName.TabIndex = 140
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picTileArrowLeft
        '
        Me.picTileArrowLeft.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft.Location = New System.Drawing.Point(120, 368)
        Me.picTileArrowLeft.Name = "picTileArrowLeft"
        Me.picTileArrowLeft.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft.TabIndex = 139
        Me.picTileArrowLeft.TabStop = False
        '
        'picTileArrowRight
        '
        Me.picTileArrowRight.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight.Location = New System.Drawing.Point(240, 368)
        Me.picTileArrowRight.Name = "picTileArrowRight"
        Me.picTileArrowRight.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight.TabIndex = 138
        Me.picTileArrowRight.TabStop = False
        '
        'picChicken
        '
        Me.picChicken.BackColor = System.Drawing.Color.Transparent
        Me.picChicken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken.Location = New System.Drawing.Point(168, 360)
        Me.picChicken.Name = "picChicken"
        Me.picChicken.Size = New System.Drawing.Size(56, 48)
        Me.picChicken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken.TabIndex = 137
        Me.picChicken.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(104, 328)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 24)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "~~~Choose Chicken ~~~"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(40, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(296, 32)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "You've Encountered A Chicken!"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmChickenAttack
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(392, 456)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmChickenAttack"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

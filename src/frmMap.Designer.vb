Option Strict Off
Option Explicit On
Partial Class frmMap
    Inherits System.Windows.Forms.Form 'Inherit Form class
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents Map As System.Windows.Forms.PictureBox
    Friend WithEvents tmrMoveHero As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTalk As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents imgTalk As System.Windows.Forms.PictureBox
    Friend WithEvents lblOK As System.Windows.Forms.Label
    Friend WithEvents picMinimize As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMap))
        Me.Map = New System.Windows.Forms.PictureBox()
        Me.tmrMoveHero = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblOK = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.imgTalk = New System.Windows.Forms.PictureBox()
        Me.lblTalk = New System.Windows.Forms.Label()
        Me.picMinimize = New System.Windows.Forms.PictureBox()
        CType(Me.Map, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.imgTalk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Map
        '
        Me.Map.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Map.BackColor = System.Drawing.Color.Black
        Me.Map.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Map.ErrorImage = Nothing
        Me.Map.InitialImage = Nothing
        Me.Map.Location = New System.Drawing.Point(94, 84)
        Me.Map.Name = "Map"
        Me.Map.Size = New System.Drawing.Size(612, 432)
        Me.Map.TabIndex = 1
        Me.Map.TabStop = False
        '
        'tmrMoveHero
        '
        Me.tmrMoveHero.Interval = 50
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblOK)
        Me.Panel1.Controls.Add(Me.lblName)
        Me.Panel1.Controls.Add(Me.imgTalk)
        Me.Panel1.Controls.Add(Me.lblTalk)
        Me.Panel1.Location = New System.Drawing.Point(104, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 72)
        Me.Panel1.TabIndex = 8
        Me.Panel1.Visible = False
        '
        'lblOK
        '
        Me.lblOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblOK.BackColor = System.Drawing.Color.Transparent
        Me.lblOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOK.Image = CType(resources.GetObject("lblOK.Image"), System.Drawing.Image)
        Me.lblOK.Location = New System.Drawing.Point(552, 48)
        Me.lblOK.Name = "lblOK"
        Me.lblOK.Size = New System.Drawing.Size(24, 16)
        Me.lblOK.TabIndex = 86
        Me.lblOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(8, 56)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(48, 16)
        Me.lblName.TabIndex = 10
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgTalk
        '
        Me.imgTalk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgTalk.Location = New System.Drawing.Point(8, 8)
        Me.imgTalk.Name = "imgTalk"
        Me.imgTalk.Size = New System.Drawing.Size(48, 48)
        Me.imgTalk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgTalk.TabIndex = 8
        Me.imgTalk.TabStop = False
        '
        'lblTalk
        '
        Me.lblTalk.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTalk.Location = New System.Drawing.Point(64, 8)
        Me.lblTalk.Name = "lblTalk"
        Me.lblTalk.Size = New System.Drawing.Size(528, 64)
        Me.lblTalk.TabIndex = 9
        '
        'picMinimize
        '
        Me.picMinimize.BackColor = System.Drawing.Color.Transparent
        Me.picMinimize.Image = CType(resources.GetObject("picMinimize.Image"), System.Drawing.Image)
        Me.picMinimize.Location = New System.Drawing.Point(752, 24)
        Me.picMinimize.Name = "picMinimize"
        Me.picMinimize.Size = New System.Drawing.Size(16, 16)
        Me.picMinimize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMinimize.TabIndex = 80
        Me.picMinimize.TabStop = False
        '
        'frmMap
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.picMinimize)
        Me.Controls.Add(Me.Map)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chicken Fighters 2012"
        CType(Me.Map, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.imgTalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

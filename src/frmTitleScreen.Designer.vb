<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTitleScreen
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
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblLoad As System.Windows.Forms.Label
    Friend WithEvents lblArcade As System.Windows.Forms.Label
    Friend WithEvents lblMulti As System.Windows.Forms.Label
    Friend WithEvents lblExit As System.Windows.Forms.Label
    Friend WithEvents lblOptions As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblViewIntro As System.Windows.Forms.Label
    Friend WithEvents picMinimize As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTitleScreen))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblExit = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblLoad = New System.Windows.Forms.Label()
        Me.lblViewIntro = New System.Windows.Forms.Label()
        Me.lblGame = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblArcade = New System.Windows.Forms.Label()
        Me.lblOptions = New System.Windows.Forms.Label()
        Me.lblMulti = New System.Windows.Forms.Label()
        Me.picMinimize = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Panel1.SuspendLayout()
        CType(Me.picMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.lblExit)
        Me.Panel1.Controls.Add(Me.lblVersion)
        Me.Panel1.Controls.Add(Me.lblLoad)
        Me.Panel1.Controls.Add(Me.lblViewIntro)
        Me.Panel1.Controls.Add(Me.lblGame)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblArcade)
        Me.Panel1.Controls.Add(Me.lblOptions)
        Me.Panel1.Controls.Add(Me.lblMulti)
        Me.Panel1.Location = New System.Drawing.Point(16, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(753, 560)
        Me.Panel1.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Arial Narrow", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Black
        Me.lblTitle.Location = New System.Drawing.Point(75, 13)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(626, 67)
        Me.lblTitle.TabIndex = 129
        Me.lblTitle.Text = "Chicken Fighters 2012"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExit
        '
        Me.lblExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblExit.BackColor = System.Drawing.Color.Black
        Me.lblExit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblExit.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblExit.Location = New System.Drawing.Point(590, 508)
        Me.lblExit.Name = "lblExit"
        Me.lblExit.Size = New System.Drawing.Size(131, 31)
        Me.lblExit.TabIndex = 139
        Me.lblExit.Text = "Exit Game"
        Me.lblExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(213, 80)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(331, 29)
        Me.lblVersion.TabIndex = 130
        Me.lblVersion.Text = "Version .90 ( February 16th, 2011 )"
        '
        'lblLoad
        '
        Me.lblLoad.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuItem
        Me.lblLoad.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLoad.BackColor = System.Drawing.Color.Black
        Me.lblLoad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLoad.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblLoad.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoad.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblLoad.Location = New System.Drawing.Point(251, 198)
        Me.lblLoad.Name = "lblLoad"
        Me.lblLoad.Size = New System.Drawing.Size(264, 31)
        Me.lblLoad.TabIndex = 133
        Me.lblLoad.Text = "Load Game Story Mode"
        Me.lblLoad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblViewIntro
        '
        Me.lblViewIntro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblViewIntro.BackColor = System.Drawing.Color.Black
        Me.lblViewIntro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblViewIntro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblViewIntro.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViewIntro.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblViewIntro.Location = New System.Drawing.Point(251, 369)
        Me.lblViewIntro.Name = "lblViewIntro"
        Me.lblViewIntro.Size = New System.Drawing.Size(264, 31)
        Me.lblViewIntro.TabIndex = 138
        Me.lblViewIntro.Text = "View Intro"
        Me.lblViewIntro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGame
        '
        Me.lblGame.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblGame.BackColor = System.Drawing.Color.Black
        Me.lblGame.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGame.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblGame.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGame.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblGame.Location = New System.Drawing.Point(251, 154)
        Me.lblGame.Name = "lblGame"
        Me.lblGame.Size = New System.Drawing.Size(264, 31)
        Me.lblGame.TabIndex = 131
        Me.lblGame.Text = "New Game Story Mode"
        Me.lblGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Location = New System.Drawing.Point(251, 427)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(264, 31)
        Me.Label2.TabIndex = 137
        Me.Label2.Text = "Map Editor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblArcade
        '
        Me.lblArcade.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblArcade.BackColor = System.Drawing.Color.Black
        Me.lblArcade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblArcade.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblArcade.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArcade.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblArcade.Location = New System.Drawing.Point(251, 260)
        Me.lblArcade.Name = "lblArcade"
        Me.lblArcade.Size = New System.Drawing.Size(264, 31)
        Me.lblArcade.TabIndex = 134
        Me.lblArcade.Text = "Arcade Mode"
        Me.lblArcade.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOptions
        '
        Me.lblOptions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblOptions.BackColor = System.Drawing.Color.Black
        Me.lblOptions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOptions.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblOptions.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptions.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblOptions.Location = New System.Drawing.Point(251, 478)
        Me.lblOptions.Name = "lblOptions"
        Me.lblOptions.Size = New System.Drawing.Size(264, 31)
        Me.lblOptions.TabIndex = 136
        Me.lblOptions.Text = "Options"
        Me.lblOptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMulti
        '
        Me.lblMulti.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMulti.BackColor = System.Drawing.Color.Black
        Me.lblMulti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMulti.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblMulti.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMulti.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMulti.Location = New System.Drawing.Point(251, 311)
        Me.lblMulti.Name = "lblMulti"
        Me.lblMulti.Size = New System.Drawing.Size(264, 31)
        Me.lblMulti.TabIndex = 135
        Me.lblMulti.Text = "Multiplayer Mode"
        Me.lblMulti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picMinimize
        '
        Me.picMinimize.BackColor = System.Drawing.Color.Transparent
        Me.picMinimize.Image = CType(resources.GetObject("picMinimize.Image"), System.Drawing.Image)
        Me.picMinimize.Location = New System.Drawing.Point(775, 12)
        Me.picMinimize.Name = "picMinimize"
        Me.picMinimize.Size = New System.Drawing.Size(16, 16)
        Me.picMinimize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMinimize.TabIndex = 81
        Me.picMinimize.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Snow
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(68, 90)
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 575)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(744, 16)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Copyright 2004-2011.  TeltaLin Productions - All rights reserved:   http://www.is" & _
    "sasoft.com"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'frmTitleScreen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.picMinimize)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTitleScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chicken Fighters 2012"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

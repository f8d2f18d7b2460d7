<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents picTrainer As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft3 As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents picTileArrowLeft5 As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight5 As System.Windows.Forms.PictureBox
    Friend WithEvents picTrainer2 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken2 As System.Windows.Forms.PictureBox
    Friend WithEvents picBattleArena As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents tmrKeepAlive As System.Windows.Forms.Timer
    Friend WithEvents txtChatBox As System.Windows.Forms.TextBox
    Friend WithEvents txtSend As System.Windows.Forms.TextBox
    Friend WithEvents cboEquipment As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tmrDisable As System.Windows.Forms.Timer
    Friend WithEvents cmdSend As System.Windows.Forms.Button
    Friend WithEvents lblCancel As System.Windows.Forms.Label
    Friend WithEvents chkAccept1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents chkAccept2 As System.Windows.Forms.CheckBox
    Friend WithEvents cboRank As System.Windows.Forms.ComboBox
    Friend WithEvents cboItems As System.Windows.Forms.ComboBox
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoadAChicken As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkOption As System.Windows.Forms.CheckBox
    Friend WithEvents chkForceLoad As System.Windows.Forms.CheckBox
    Friend WithEvents chkForceTaunt As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmServer))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkForceLoad = New System.Windows.Forms.CheckBox()
        Me.chkOption = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblLoadAChicken = New System.Windows.Forms.LinkLabel()
        Me.chkAccept2 = New System.Windows.Forms.CheckBox()
        Me.cmdSend = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboEquipment = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkAccept1 = New System.Windows.Forms.CheckBox()
        Me.chkForceTaunt = New System.Windows.Forms.CheckBox()
        Me.picTrainer2 = New System.Windows.Forms.PictureBox()
        Me.txtChatBox = New System.Windows.Forms.TextBox()
        Me.txtSend = New System.Windows.Forms.TextBox()
        Me.picTileArrowLeft5 = New System.Windows.Forms.PictureBox()
        Me.picTileArrowRight5 = New System.Windows.Forms.PictureBox()
        Me.picTrainer = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboRank = New System.Windows.Forms.ComboBox()
        Me.cboItems = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.picTileArrowLeft3 = New System.Windows.Forms.PictureBox()
        Me.picTileArrowRight3 = New System.Windows.Forms.PictureBox()
        Me.picChicken2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.picTileArrowLeft = New System.Windows.Forms.PictureBox()
        Me.picTileArrowRight = New System.Windows.Forms.PictureBox()
        Me.picChicken = New System.Windows.Forms.PictureBox()
        Me.picBattleArena = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.tmrKeepAlive = New System.Windows.Forms.Timer(Me.components)
        Me.tmrDisable = New System.Windows.Forms.Timer(Me.components)
        Me.lblCancel = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.picTrainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowLeft5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTrainer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowLeft3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Controls.Add(Me.chkForceLoad)
        Me.Panel1.Controls.Add(Me.chkOption)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.lblLoadAChicken)
        Me.Panel1.Controls.Add(Me.chkAccept2)
        Me.Panel1.Controls.Add(Me.cmdSend)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.cboEquipment)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.chkAccept1)
        Me.Panel1.Controls.Add(Me.chkForceTaunt)
        Me.Panel1.Controls.Add(Me.picTrainer2)
        Me.Panel1.Controls.Add(Me.txtChatBox)
        Me.Panel1.Controls.Add(Me.txtSend)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft5)
        Me.Panel1.Controls.Add(Me.picTileArrowRight5)
        Me.Panel1.Controls.Add(Me.picTrainer)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cboRank)
        Me.Panel1.Controls.Add(Me.cboItems)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.cboType)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft3)
        Me.Panel1.Controls.Add(Me.picTileArrowRight3)
        Me.Panel1.Controls.Add(Me.picChicken2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft)
        Me.Panel1.Controls.Add(Me.picTileArrowRight)
        Me.Panel1.Controls.Add(Me.picChicken)
        Me.Panel1.Controls.Add(Me.picBattleArena)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(696, 544)
        Me.Panel1.TabIndex = 90
        '
        'chkForceLoad
        '
        Me.chkForceLoad.BackColor = System.Drawing.Color.Transparent
        Me.chkForceLoad.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkForceLoad.Location = New System.Drawing.Point(208, 312)
        Me.chkForceLoad.Name = "chkForceLoad"
        Me.chkForceLoad.Size = New System.Drawing.Size(248, 16)
        Me.chkForceLoad.TabIndex = 198
        Me.chkForceLoad.Text = "Force player to choose a saved chicken"
        Me.chkForceLoad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkForceLoad.UseVisualStyleBackColor = False
        '
        'chkOption
        '
        Me.chkOption.BackColor = System.Drawing.Color.Transparent
        Me.chkOption.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOption.Location = New System.Drawing.Point(288, 280)
        Me.chkOption.Name = "chkOption"
        Me.chkOption.Size = New System.Drawing.Size(168, 16)
        Me.chkOption.TabIndex = 197
        Me.chkOption.Text = "*Apply to saved chickens."
        Me.chkOption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOption.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(192, 336)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(272, 56)
        Me.Label2.TabIndex = 196
        Me.Label2.Text = "*Note:  Using a saved chicken will use the data from the saved game.  Use this opt" & _
    "ion to force the game settings instead.  (Chicken equipment and items only)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(472, 152)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(4, 272)
        Me.Panel3.TabIndex = 195
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(176, 160)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(4, 264)
        Me.Panel2.TabIndex = 194
        '
        'lblLoadAChicken
        '
        Me.lblLoadAChicken.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadAChicken.Location = New System.Drawing.Point(16, 320)
        Me.lblLoadAChicken.Name = "lblLoadAChicken"
        Me.lblLoadAChicken.Size = New System.Drawing.Size(152, 20)
        Me.lblLoadAChicken.TabIndex = 192
        Me.lblLoadAChicken.TabStop = True
        Me.lblLoadAChicken.Text = "Load a saved chicken"
        Me.lblLoadAChicken.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAccept2
        '
        Me.chkAccept2.BackColor = System.Drawing.Color.Transparent
        Me.chkAccept2.Enabled = False
        Me.chkAccept2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAccept2.Location = New System.Drawing.Point(192, 416)
        Me.chkAccept2.Name = "chkAccept2"
        Me.chkAccept2.Size = New System.Drawing.Size(264, 16)
        Me.chkAccept2.TabIndex = 190
        Me.chkAccept2.Text = "They are ready and accept these settings"
        Me.chkAccept2.UseVisualStyleBackColor = False
        '
        'cmdSend
        '
        Me.cmdSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSend.ForeColor = System.Drawing.Color.Red
        Me.cmdSend.Location = New System.Drawing.Point(616, 512)
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.Size = New System.Drawing.Size(72, 24)
        Me.cmdSend.TabIndex = 189
        Me.cmdSend.Text = "Send"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(16, 512)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 24)
        Me.Label10.TabIndex = 188
        Me.Label10.Text = "Say:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboEquipment
        '
        Me.cboEquipment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEquipment.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEquipment.Items.AddRange(New Object() {"None", "Light", "Medium", "Good", "Best"})
        Me.cboEquipment.Location = New System.Drawing.Point(328, 256)
        Me.cboEquipment.Name = "cboEquipment"
        Me.cboEquipment.Size = New System.Drawing.Size(128, 20)
        Me.cboEquipment.TabIndex = 184
        Me.cboEquipment.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(216, 256)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 183
        Me.Label9.Text = "Equipment:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkAccept1
        '
        Me.chkAccept1.BackColor = System.Drawing.Color.Transparent
        Me.chkAccept1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAccept1.Location = New System.Drawing.Point(192, 400)
        Me.chkAccept1.Name = "chkAccept1"
        Me.chkAccept1.Size = New System.Drawing.Size(264, 16)
        Me.chkAccept1.TabIndex = 181
        Me.chkAccept1.Text = "I am ready and accept these settings"
        Me.chkAccept1.UseVisualStyleBackColor = False
        '
        'chkForceTaunt
        '
        Me.chkForceTaunt.BackColor = System.Drawing.Color.Transparent
        Me.chkForceTaunt.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkForceTaunt.Location = New System.Drawing.Point(256, 296)
        Me.chkForceTaunt.Name = "chkForceTaunt"
        Me.chkForceTaunt.Size = New System.Drawing.Size(200, 16)
        Me.chkForceTaunt.TabIndex = 180
        Me.chkForceTaunt.Text = "Force the use of default taunts"
        Me.chkForceTaunt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkForceTaunt.UseVisualStyleBackColor = False
        '
        'picTrainer2
        '
        Me.picTrainer2.BackColor = System.Drawing.Color.Transparent
        Me.picTrainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTrainer2.Location = New System.Drawing.Point(104, 376)
        Me.picTrainer2.Name = "picTrainer2"
        Me.picTrainer2.Size = New System.Drawing.Size(56, 48)
        Me.picTrainer2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTrainer2.TabIndex = 168
        Me.picTrainer2.TabStop = False
        '
        'txtChatBox
        '
        Me.txtChatBox.BackColor = System.Drawing.Color.White
        Me.txtChatBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChatBox.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtChatBox.Location = New System.Drawing.Point(8, 440)
        Me.txtChatBox.Multiline = True
        Me.txtChatBox.Name = "txtChatBox"
        Me.txtChatBox.ReadOnly = True
        Me.txtChatBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtChatBox.Size = New System.Drawing.Size(680, 64)
        Me.txtChatBox.TabIndex = 166
        '
        'txtSend
        '
        Me.txtSend.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSend.Location = New System.Drawing.Point(72, 512)
        Me.txtSend.MaxLength = 255
        Me.txtSend.Name = "txtSend"
        Me.txtSend.Size = New System.Drawing.Size(528, 20)
        Me.txtSend.TabIndex = 165
        '
        'picTileArrowLeft5
        '
        Me.picTileArrowLeft5.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft5.Location = New System.Drawing.Point(24, 264)
        Me.picTileArrowLeft5.Name = "picTileArrowLeft5"
        Me.picTileArrowLeft5.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft5.TabIndex = 164
        Me.picTileArrowLeft5.TabStop = False
        '
        'picTileArrowRight5
        '
        Me.picTileArrowRight5.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight5.Location = New System.Drawing.Point(128, 264)
        Me.picTileArrowRight5.Name = "picTileArrowRight5"
        Me.picTileArrowRight5.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight5.TabIndex = 163
        Me.picTileArrowRight5.TabStop = False
        '
        'picTrainer
        '
        Me.picTrainer.BackColor = System.Drawing.Color.Transparent
        Me.picTrainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTrainer.Location = New System.Drawing.Point(64, 264)
        Me.picTrainer.Name = "picTrainer"
        Me.picTrainer.Size = New System.Drawing.Size(56, 48)
        Me.picTrainer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTrainer.TabIndex = 162
        Me.picTrainer.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(347, 31)
        Me.Label4.TabIndex = 153
        Me.Label4.Text = "Multiplayer Mode - Server"
        '
        'cboRank
        '
        Me.cboRank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRank.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRank.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.cboRank.Location = New System.Drawing.Point(328, 208)
        Me.cboRank.Name = "cboRank"
        Me.cboRank.Size = New System.Drawing.Size(128, 20)
        Me.cboRank.TabIndex = 160
        '
        'cboItems
        '
        Me.cboItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboItems.Items.AddRange(New Object() {"None", "Low", "Medium", "High", "Max"})
        Me.cboItems.Location = New System.Drawing.Point(328, 232)
        Me.cboItems.Name = "cboItems"
        Me.cboItems.Size = New System.Drawing.Size(128, 20)
        Me.cboItems.TabIndex = 159
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(216, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 24)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "Chicken Rank:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(216, 232)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 155
        Me.Label16.Text = "Items:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Location = New System.Drawing.Point(216, 184)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 24)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "Game Type:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(216, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(224, 19)
        Me.Label25.TabIndex = 157
        Me.Label25.Text = "Game Settings"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboType
        '
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.Items.AddRange(New Object() {"Deathmatch", "Survival", "Tournament"})
        Me.cboType.Location = New System.Drawing.Point(328, 184)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(128, 20)
        Me.cboType.TabIndex = 158
        '
        'picTileArrowLeft3
        '
        Me.picTileArrowLeft3.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft3.Location = New System.Drawing.Point(504, 392)
        Me.picTileArrowLeft3.Name = "picTileArrowLeft3"
        Me.picTileArrowLeft3.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft3.TabIndex = 151
        Me.picTileArrowLeft3.TabStop = False
        '
        'picTileArrowRight3
        '
        Me.picTileArrowRight3.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight3.Location = New System.Drawing.Point(640, 392)
        Me.picTileArrowRight3.Name = "picTileArrowRight3"
        Me.picTileArrowRight3.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight3.TabIndex = 150
        Me.picTileArrowRight3.TabStop = False
        '
        'picChicken2
        '
        Me.picChicken2.BackColor = System.Drawing.Color.Transparent
        Me.picChicken2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken2.Location = New System.Drawing.Point(24, 376)
        Me.picChicken2.Name = "picChicken2"
        Me.picChicken2.Size = New System.Drawing.Size(56, 48)
        Me.picChicken2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken2.TabIndex = 147
        Me.picChicken2.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 344)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 24)
        Me.Label3.TabIndex = 146
        Me.Label3.Text = "~~~ Opponent ~~~"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picTileArrowLeft
        '
        Me.picTileArrowLeft.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft.Location = New System.Drawing.Point(24, 192)
        Me.picTileArrowLeft.Name = "picTileArrowLeft"
        Me.picTileArrowLeft.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft.TabIndex = 145
        Me.picTileArrowLeft.TabStop = False
        '
        'picTileArrowRight
        '
        Me.picTileArrowRight.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight.Location = New System.Drawing.Point(128, 192)
        Me.picTileArrowRight.Name = "picTileArrowRight"
        Me.picTileArrowRight.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight.TabIndex = 144
        Me.picTileArrowRight.TabStop = False
        '
        'picChicken
        '
        Me.picChicken.BackColor = System.Drawing.Color.Transparent
        Me.picChicken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picChicken.Location = New System.Drawing.Point(64, 192)
        Me.picChicken.Name = "picChicken"
        Me.picChicken.Size = New System.Drawing.Size(56, 48)
        Me.picChicken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken.TabIndex = 143
        Me.picChicken.TabStop = False
        '
        'picBattleArena
        '
        Me.picBattleArena.BackColor = System.Drawing.Color.Transparent
        Me.picBattleArena.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBattleArena.Location = New System.Drawing.Point(496, 200)
        Me.picBattleArena.Name = "picBattleArena"
        Me.picBattleArena.Size = New System.Drawing.Size(184, 176)
        Me.picBattleArena.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBattleArena.TabIndex = 142
        Me.picBattleArena.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(496, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 24)
        Me.Label1.TabIndex = 141
        Me.Label1.Text = "~~~ Battle Arena ~~~"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 24)
        Me.Label5.TabIndex = 140
        Me.Label5.Text = "~~~ You  ~~~"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(8, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(680, 88)
        Me.Label13.TabIndex = 139
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.lblStatus.Location = New System.Drawing.Point(32, 568)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(424, 24)
        Me.lblStatus.TabIndex = 91
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrDisable
        '
        Me.tmrDisable.Interval = 500
        '
        'lblCancel
        '
        Me.lblCancel.BackColor = System.Drawing.Color.Transparent
        Me.lblCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCancel.ForeColor = System.Drawing.Color.White
        Me.lblCancel.Location = New System.Drawing.Point(592, 560)
        Me.lblCancel.Name = "lblCancel"
        Me.lblCancel.Size = New System.Drawing.Size(104, 32)
        Me.lblCancel.TabIndex = 105
        Me.lblCancel.Text = "( Cancel )"
        Me.lblCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStart
        '
        Me.lblStart.BackColor = System.Drawing.Color.Transparent
        Me.lblStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart.ForeColor = System.Drawing.Color.White
        Me.lblStart.Location = New System.Drawing.Point(472, 560)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(104, 32)
        Me.lblStart.TabIndex = 106
        Me.lblStart.Text = "( PLAY )"
        Me.lblStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStart.Visible = False
        '
        'frmServer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(712, 600)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.lblCancel)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmServer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmServer"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picTrainer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowLeft5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTrainer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowLeft3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBattleArena, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

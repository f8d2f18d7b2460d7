<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMapCreator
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMapCreator))
        Me.lblChestsType = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblWorld = New System.Windows.Forms.Label()
        Me.lblCurrent = New System.Windows.Forms.Label()
        Me.lblCoordinates = New System.Windows.Forms.Label()
        Me.picPageUp = New System.Windows.Forms.PictureBox()
        Me.tmrTileHoovers = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.picPageLeft = New System.Windows.Forms.PictureBox()
        Me.picPageDown = New System.Windows.Forms.PictureBox()
        Me.picPageRight = New System.Windows.Forms.PictureBox()
        Me.picPageLeftDown = New System.Windows.Forms.PictureBox()
        Me.picPageRightDown = New System.Windows.Forms.PictureBox()
        Me.picLeftUp = New System.Windows.Forms.PictureBox()
        Me.picTileArrowLeft = New System.Windows.Forms.PictureBox()
        Me.picTileArrowRight = New System.Windows.Forms.PictureBox()
        Me.picPageRightUp = New System.Windows.Forms.PictureBox()
        Me.picViewEntireMap = New System.Windows.Forms.PictureBox()
        Me.picChangeLayer = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.picPaste = New System.Windows.Forms.PictureBox()
        Me.picCut = New System.Windows.Forms.PictureBox()
        Me.picMinimize = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.picSaveMap = New System.Windows.Forms.PictureBox()
        Me.picLoadMap = New System.Windows.Forms.PictureBox()
        Me.picPrevious2 = New System.Windows.Forms.PictureBox()
        Me.picPrevious1 = New System.Windows.Forms.PictureBox()
        Me.picNext2 = New System.Windows.Forms.PictureBox()
        Me.picNext1 = New System.Windows.Forms.PictureBox()
        Me.picClose = New System.Windows.Forms.PictureBox()
        Me.currentTileImage = New System.Windows.Forms.PictureBox()
        Me.Map = New System.Windows.Forms.PictureBox()
        Me.cboRightClick = New System.Windows.Forms.ComboBox()
        CType(Me.picPageUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPageLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPageDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPageRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPageLeftDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPageRightDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLeftUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPageRightUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picViewEntireMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChangeLayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.picPaste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSaveMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLoadMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrevious2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrevious1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNext2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNext1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.currentTileImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Map, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblChestsType
        '
        Me.lblChestsType.BackColor = System.Drawing.Color.Transparent
        Me.lblChestsType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChestsType.ForeColor = System.Drawing.Color.IndianRed
        Me.lblChestsType.Location = New System.Drawing.Point(560, 568)
        Me.lblChestsType.Name = "lblChestsType"
        Me.lblChestsType.Size = New System.Drawing.Size(160, 16)
        Me.lblChestsType.TabIndex = 88
        Me.lblChestsType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(744, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Chest"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(744, 416)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "Snapshot"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(744, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Save"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(744, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Load"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(744, 352)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Layer"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWorld
        '
        Me.lblWorld.BackColor = System.Drawing.Color.Transparent
        Me.lblWorld.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorld.ForeColor = System.Drawing.Color.IndianRed
        Me.lblWorld.Location = New System.Drawing.Point(560, 552)
        Me.lblWorld.Name = "lblWorld"
        Me.lblWorld.Size = New System.Drawing.Size(160, 16)
        Me.lblWorld.TabIndex = 82
        Me.lblWorld.Text = "The Overworld"
        Me.lblWorld.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrent
        '
        Me.lblCurrent.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrent.Location = New System.Drawing.Point(16, 576)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(184, 16)
        Me.lblCurrent.TabIndex = 81
        '
        'lblCoordinates
        '
        Me.lblCoordinates.BackColor = System.Drawing.Color.Transparent
        Me.lblCoordinates.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoordinates.Location = New System.Drawing.Point(16, 560)
        Me.lblCoordinates.Name = "lblCoordinates"
        Me.lblCoordinates.Size = New System.Drawing.Size(184, 16)
        Me.lblCoordinates.TabIndex = 80
        '
        'picPageUp
        '
        Me.picPageUp.BackColor = System.Drawing.Color.Transparent
        Me.picPageUp.Image = CType(resources.GetObject("picPageUp.Image"), System.Drawing.Image)
        Me.picPageUp.Location = New System.Drawing.Point(760, 488)
        Me.picPageUp.Name = "picPageUp"
        Me.picPageUp.Size = New System.Drawing.Size(16, 16)
        Me.picPageUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPageUp.TabIndex = 78
        Me.picPageUp.TabStop = False
        '
        'tmrTileHoovers
        '
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(760, 512)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 77
        Me.PictureBox15.TabStop = False
        '
        'picPageLeft
        '
        Me.picPageLeft.BackColor = System.Drawing.Color.Transparent
        Me.picPageLeft.Image = CType(resources.GetObject("picPageLeft.Image"), System.Drawing.Image)
        Me.picPageLeft.Location = New System.Drawing.Point(736, 512)
        Me.picPageLeft.Name = "picPageLeft"
        Me.picPageLeft.Size = New System.Drawing.Size(16, 16)
        Me.picPageLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPageLeft.TabIndex = 76
        Me.picPageLeft.TabStop = False
        '
        'picPageDown
        '
        Me.picPageDown.BackColor = System.Drawing.Color.Transparent
        Me.picPageDown.Image = CType(resources.GetObject("picPageDown.Image"), System.Drawing.Image)
        Me.picPageDown.Location = New System.Drawing.Point(760, 536)
        Me.picPageDown.Name = "picPageDown"
        Me.picPageDown.Size = New System.Drawing.Size(16, 16)
        Me.picPageDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPageDown.TabIndex = 75
        Me.picPageDown.TabStop = False
        '
        'picPageRight
        '
        Me.picPageRight.BackColor = System.Drawing.Color.Transparent
        Me.picPageRight.Image = CType(resources.GetObject("picPageRight.Image"), System.Drawing.Image)
        Me.picPageRight.Location = New System.Drawing.Point(784, 512)
        Me.picPageRight.Name = "picPageRight"
        Me.picPageRight.Size = New System.Drawing.Size(16, 16)
        Me.picPageRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPageRight.TabIndex = 74
        Me.picPageRight.TabStop = False
        '
        'picPageLeftDown
        '
        Me.picPageLeftDown.BackColor = System.Drawing.Color.Transparent
        Me.picPageLeftDown.Image = CType(resources.GetObject("picPageLeftDown.Image"), System.Drawing.Image)
        Me.picPageLeftDown.Location = New System.Drawing.Point(744, 528)
        Me.picPageLeftDown.Name = "picPageLeftDown"
        Me.picPageLeftDown.Size = New System.Drawing.Size(16, 16)
        Me.picPageLeftDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPageLeftDown.TabIndex = 73
        Me.picPageLeftDown.TabStop = False
        '
        'picPageRightDown
        '
        Me.picPageRightDown.BackColor = System.Drawing.Color.Transparent
        Me.picPageRightDown.Image = CType(resources.GetObject("picPageRightDown.Image"), System.Drawing.Image)
        Me.picPageRightDown.Location = New System.Drawing.Point(776, 528)
        Me.picPageRightDown.Name = "picPageRightDown"
        Me.picPageRightDown.Size = New System.Drawing.Size(16, 16)
        Me.picPageRightDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPageRightDown.TabIndex = 72
        Me.picPageRightDown.TabStop = False
        '
        'picLeftUp
        '
        Me.picLeftUp.BackColor = System.Drawing.Color.Transparent
        Me.picLeftUp.Image = CType(resources.GetObject("picLeftUp.Image"), System.Drawing.Image)
        Me.picLeftUp.Location = New System.Drawing.Point(744, 496)
        Me.picLeftUp.Name = "picLeftUp"
        Me.picLeftUp.Size = New System.Drawing.Size(16, 16)
        Me.picLeftUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLeftUp.TabIndex = 71
        Me.picLeftUp.TabStop = False
        '
        'picTileArrowLeft
        '
        Me.picTileArrowLeft.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft.Location = New System.Drawing.Point(232, 560)
        Me.picTileArrowLeft.Name = "picTileArrowLeft"
        Me.picTileArrowLeft.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft.TabIndex = 70
        Me.picTileArrowLeft.TabStop = False
        '
        'picTileArrowRight
        '
        Me.picTileArrowRight.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight.Location = New System.Drawing.Point(472, 560)
        Me.picTileArrowRight.Name = "picTileArrowRight"
        Me.picTileArrowRight.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight.TabIndex = 69
        Me.picTileArrowRight.TabStop = False
        '
        'picPageRightUp
        '
        Me.picPageRightUp.BackColor = System.Drawing.Color.Transparent
        Me.picPageRightUp.Image = CType(resources.GetObject("picPageRightUp.Image"), System.Drawing.Image)
        Me.picPageRightUp.Location = New System.Drawing.Point(776, 496)
        Me.picPageRightUp.Name = "picPageRightUp"
        Me.picPageRightUp.Size = New System.Drawing.Size(16, 16)
        Me.picPageRightUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPageRightUp.TabIndex = 68
        Me.picPageRightUp.TabStop = False
        '
        'picViewEntireMap
        '
        Me.picViewEntireMap.BackColor = System.Drawing.Color.Transparent
        Me.picViewEntireMap.Image = CType(resources.GetObject("picViewEntireMap.Image"), System.Drawing.Image)
        Me.picViewEntireMap.Location = New System.Drawing.Point(744, 432)
        Me.picViewEntireMap.Name = "picViewEntireMap"
        Me.picViewEntireMap.Size = New System.Drawing.Size(40, 40)
        Me.picViewEntireMap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picViewEntireMap.TabIndex = 67
        Me.picViewEntireMap.TabStop = False
        '
        'picChangeLayer
        '
        Me.picChangeLayer.BackColor = System.Drawing.Color.Transparent
        Me.picChangeLayer.Image = CType(resources.GetObject("picChangeLayer.Image"), System.Drawing.Image)
        Me.picChangeLayer.Location = New System.Drawing.Point(744, 368)
        Me.picChangeLayer.Name = "picChangeLayer"
        Me.picChangeLayer.Size = New System.Drawing.Size(40, 40)
        Me.picChangeLayer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChangeLayer.TabIndex = 66
        Me.picChangeLayer.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.picPaste)
        Me.Panel1.Controls.Add(Me.picCut)
        Me.Panel1.Controls.Add(Me.picMinimize)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lblChestsType)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblWorld)
        Me.Panel1.Controls.Add(Me.lblCurrent)
        Me.Panel1.Controls.Add(Me.lblCoordinates)
        Me.Panel1.Controls.Add(Me.picPageUp)
        Me.Panel1.Controls.Add(Me.PictureBox15)
        Me.Panel1.Controls.Add(Me.picPageLeft)
        Me.Panel1.Controls.Add(Me.picPageDown)
        Me.Panel1.Controls.Add(Me.picPageRight)
        Me.Panel1.Controls.Add(Me.picPageLeftDown)
        Me.Panel1.Controls.Add(Me.picPageRightDown)
        Me.Panel1.Controls.Add(Me.picLeftUp)
        Me.Panel1.Controls.Add(Me.picTileArrowLeft)
        Me.Panel1.Controls.Add(Me.picTileArrowRight)
        Me.Panel1.Controls.Add(Me.picPageRightUp)
        Me.Panel1.Controls.Add(Me.picViewEntireMap)
        Me.Panel1.Controls.Add(Me.picChangeLayer)
        Me.Panel1.Controls.Add(Me.picSaveMap)
        Me.Panel1.Controls.Add(Me.picLoadMap)
        Me.Panel1.Controls.Add(Me.picPrevious2)
        Me.Panel1.Controls.Add(Me.picPrevious1)
        Me.Panel1.Controls.Add(Me.picNext2)
        Me.Panel1.Controls.Add(Me.picNext1)
        Me.Panel1.Controls.Add(Me.picClose)
        Me.Panel1.Controls.Add(Me.currentTileImage)
        Me.Panel1.Controls.Add(Me.Map)
        Me.Panel1.Controls.Add(Me.cboRightClick)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 640)
        Me.Panel1.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(736, 296)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "COPY  PASTE"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picPaste
        '
        Me.picPaste.BackColor = System.Drawing.Color.Transparent
        Me.picPaste.Image = CType(resources.GetObject("picPaste.Image"), System.Drawing.Image)
        Me.picPaste.Location = New System.Drawing.Point(768, 320)
        Me.picPaste.Name = "picPaste"
        Me.picPaste.Size = New System.Drawing.Size(24, 16)
        Me.picPaste.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPaste.TabIndex = 93
        Me.picPaste.TabStop = False
        '
        'picCut
        '
        Me.picCut.BackColor = System.Drawing.Color.Transparent
        Me.picCut.Image = CType(resources.GetObject("picCut.Image"), System.Drawing.Image)
        Me.picCut.Location = New System.Drawing.Point(736, 320)
        Me.picCut.Name = "picCut"
        Me.picCut.Size = New System.Drawing.Size(24, 16)
        Me.picCut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCut.TabIndex = 92
        Me.picCut.TabStop = False
        '
        'picMinimize
        '
        Me.picMinimize.BackColor = System.Drawing.Color.Transparent
        Me.picMinimize.Image = CType(resources.GetObject("picMinimize.Image"), System.Drawing.Image)
        Me.picMinimize.Location = New System.Drawing.Point(736, 8)
        Me.picMinimize.Name = "picMinimize"
        Me.picMinimize.Size = New System.Drawing.Size(24, 16)
        Me.picMinimize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMinimize.TabIndex = 91
        Me.picMinimize.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.IndianRed
        Me.Label6.Location = New System.Drawing.Point(288, 544)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 16)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Click Arrow and Hold To Scroll"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picSaveMap
        '
        Me.picSaveMap.BackColor = System.Drawing.Color.Transparent
        Me.picSaveMap.Image = CType(resources.GetObject("picSaveMap.Image"), System.Drawing.Image)
        Me.picSaveMap.Location = New System.Drawing.Point(744, 128)
        Me.picSaveMap.Name = "picSaveMap"
        Me.picSaveMap.Size = New System.Drawing.Size(40, 40)
        Me.picSaveMap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSaveMap.TabIndex = 64
        Me.picSaveMap.TabStop = False
        '
        'picLoadMap
        '
        Me.picLoadMap.BackColor = System.Drawing.Color.Transparent
        Me.picLoadMap.Image = CType(resources.GetObject("picLoadMap.Image"), System.Drawing.Image)
        Me.picLoadMap.Location = New System.Drawing.Point(744, 56)
        Me.picLoadMap.Name = "picLoadMap"
        Me.picLoadMap.Size = New System.Drawing.Size(40, 40)
        Me.picLoadMap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLoadMap.TabIndex = 63
        Me.picLoadMap.TabStop = False
        '
        'picPrevious2
        '
        Me.picPrevious2.BackColor = System.Drawing.Color.Black
        Me.picPrevious2.Location = New System.Drawing.Point(280, 560)
        Me.picPrevious2.Name = "picPrevious2"
        Me.picPrevious2.Size = New System.Drawing.Size(24, 24)
        Me.picPrevious2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPrevious2.TabIndex = 62
        Me.picPrevious2.TabStop = False
        '
        'picPrevious1
        '
        Me.picPrevious1.BackColor = System.Drawing.Color.Black
        Me.picPrevious1.Location = New System.Drawing.Point(312, 560)
        Me.picPrevious1.Name = "picPrevious1"
        Me.picPrevious1.Size = New System.Drawing.Size(24, 24)
        Me.picPrevious1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPrevious1.TabIndex = 61
        Me.picPrevious1.TabStop = False
        '
        'picNext2
        '
        Me.picNext2.BackColor = System.Drawing.Color.Black
        Me.picNext2.Location = New System.Drawing.Point(432, 560)
        Me.picNext2.Name = "picNext2"
        Me.picNext2.Size = New System.Drawing.Size(24, 24)
        Me.picNext2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNext2.TabIndex = 60
        Me.picNext2.TabStop = False
        '
        'picNext1
        '
        Me.picNext1.BackColor = System.Drawing.Color.Black
        Me.picNext1.Location = New System.Drawing.Point(400, 560)
        Me.picNext1.Name = "picNext1"
        Me.picNext1.Size = New System.Drawing.Size(24, 24)
        Me.picNext1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNext1.TabIndex = 59
        Me.picNext1.TabStop = False
        '
        'picClose
        '
        Me.picClose.BackColor = System.Drawing.Color.Transparent
        Me.picClose.Image = CType(resources.GetObject("picClose.Image"), System.Drawing.Image)
        Me.picClose.Location = New System.Drawing.Point(768, 8)
        Me.picClose.Name = "picClose"
        Me.picClose.Size = New System.Drawing.Size(24, 16)
        Me.picClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picClose.TabIndex = 58
        Me.picClose.TabStop = False
        '
        'currentTileImage
        '
        Me.currentTileImage.BackColor = System.Drawing.Color.Black
        Me.currentTileImage.Location = New System.Drawing.Point(352, 560)
        Me.currentTileImage.Name = "currentTileImage"
        Me.currentTileImage.Size = New System.Drawing.Size(36, 36)
        Me.currentTileImage.TabIndex = 56
        Me.currentTileImage.TabStop = False
        '
        'Map
        '
        Me.Map.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Map.BackColor = System.Drawing.Color.Black
        Me.Map.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Map.Location = New System.Drawing.Point(8, 0)
        Me.Map.Name = "Map"
        Me.Map.Size = New System.Drawing.Size(724, 544)
        Me.Map.TabIndex = 55
        Me.Map.TabStop = False
        '
        'cboRightClick
        '
        Me.cboRightClick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboRightClick.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRightClick.ItemHeight = 9
        Me.cboRightClick.Items.AddRange(New Object() {"Select Tile", "Delete Chest", "2 to 6 Rubies", "10 to 15 Rubies", "25 to 40 Rubies", "Seed", "Prozac", "Berry", "Blue Potion", "Yellow Potion", "Purple Potion", "Green Potion", "Red Potion", "Empty Potion"})
        Me.cboRightClick.Location = New System.Drawing.Point(736, 200)
        Me.cboRightClick.Name = "cboRightClick"
        Me.cboRightClick.Size = New System.Drawing.Size(56, 88)
        Me.cboRightClick.TabIndex = 89
        '
        'frmMapCreator
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MidnightBlue
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmMapCreator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Map Creator"
        CType(Me.picPageUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPageLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPageDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPageRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPageLeftDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPageRightDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLeftUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPageRightUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picViewEntireMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChangeLayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picPaste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSaveMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLoadMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrevious2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrevious1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNext2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNext1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.currentTileImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Map, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblChestsType As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblWorld As System.Windows.Forms.Label
    Friend WithEvents lblCurrent As System.Windows.Forms.Label
    Friend WithEvents lblCoordinates As System.Windows.Forms.Label
    Friend WithEvents picPageUp As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents picPageLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picPageDown As System.Windows.Forms.PictureBox
    Friend WithEvents picPageRight As System.Windows.Forms.PictureBox
    Friend WithEvents picPageLeftDown As System.Windows.Forms.PictureBox
    Friend WithEvents picPageRightDown As System.Windows.Forms.PictureBox
    Friend WithEvents picLeftUp As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight As System.Windows.Forms.PictureBox
    Friend WithEvents picPageRightUp As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents picLoadMap As System.Windows.Forms.PictureBox
    Friend WithEvents picPrevious2 As System.Windows.Forms.PictureBox
    Friend WithEvents picPrevious1 As System.Windows.Forms.PictureBox
    Friend WithEvents picNext2 As System.Windows.Forms.PictureBox
    Friend WithEvents picNext1 As System.Windows.Forms.PictureBox
    Friend WithEvents currentTileImage As System.Windows.Forms.PictureBox
    Friend WithEvents Map As System.Windows.Forms.PictureBox
    Friend WithEvents cboRightClick As System.Windows.Forms.ComboBox
    Friend WithEvents picClose As System.Windows.Forms.PictureBox
    Friend WithEvents picSaveMap As System.Windows.Forms.PictureBox
    Friend WithEvents picViewEntireMap As System.Windows.Forms.PictureBox
    Friend WithEvents picChangeLayer As System.Windows.Forms.PictureBox
    Friend WithEvents tmrTileHoovers As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents picMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents picCut As System.Windows.Forms.PictureBox
    Friend WithEvents picPaste As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class

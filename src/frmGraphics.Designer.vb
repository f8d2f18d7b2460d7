<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmGraphics
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ImageFaces As System.Windows.Forms.ImageList
    Friend WithEvents ImageTiles As System.Windows.Forms.ImageList
    Friend WithEvents ImageWalking As System.Windows.Forms.ImageList
    Friend WithEvents ImageArmor As System.Windows.Forms.ImageList
    Friend WithEvents ImageHelmet As System.Windows.Forms.ImageList
    Friend WithEvents ImageSpells As System.Windows.Forms.ImageList
    Friend WithEvents ImageChicken As System.Windows.Forms.ImageList
    Friend WithEvents ImageItems As System.Windows.Forms.ImageList
    Friend WithEvents ImageClaw As System.Windows.Forms.ImageList
    Friend WithEvents ImageChickenWalking As System.Windows.Forms.ImageList
    Friend WithEvents picTileArrowLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picTileArrowRight As System.Windows.Forms.PictureBox
    Friend WithEvents picNone As System.Windows.Forms.PictureBox
    Friend WithEvents ImageHeroFaces As System.Windows.Forms.ImageList

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphics))
        Me.ImageTiles = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageFaces = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageWalking = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageArmor = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageHelmet = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageSpells = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageChicken = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageItems = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageClaw = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageChickenWalking = New System.Windows.Forms.ImageList(Me.components)
        Me.picTileArrowLeft = New System.Windows.Forms.PictureBox()
        Me.picTileArrowRight = New System.Windows.Forms.PictureBox()
        Me.picNone = New System.Windows.Forms.PictureBox()
        Me.ImageHeroFaces = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageTiles
        '
        Me.ImageTiles.ImageStream = CType(resources.GetObject("ImageTiles.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageTiles.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageTiles.Images.SetKeyName(0, "")
        Me.ImageTiles.Images.SetKeyName(1, "")
        Me.ImageTiles.Images.SetKeyName(2, "")
        Me.ImageTiles.Images.SetKeyName(3, "")
        Me.ImageTiles.Images.SetKeyName(4, "")
        Me.ImageTiles.Images.SetKeyName(5, "")
        Me.ImageTiles.Images.SetKeyName(6, "")
        Me.ImageTiles.Images.SetKeyName(7, "")
        Me.ImageTiles.Images.SetKeyName(8, "")
        Me.ImageTiles.Images.SetKeyName(9, "")
        Me.ImageTiles.Images.SetKeyName(10, "")
        Me.ImageTiles.Images.SetKeyName(11, "")
        Me.ImageTiles.Images.SetKeyName(12, "")
        Me.ImageTiles.Images.SetKeyName(13, "")
        Me.ImageTiles.Images.SetKeyName(14, "")
        Me.ImageTiles.Images.SetKeyName(15, "")
        Me.ImageTiles.Images.SetKeyName(16, "")
        Me.ImageTiles.Images.SetKeyName(17, "")
        Me.ImageTiles.Images.SetKeyName(18, "")
        Me.ImageTiles.Images.SetKeyName(19, "")
        Me.ImageTiles.Images.SetKeyName(20, "")
        Me.ImageTiles.Images.SetKeyName(21, "")
        Me.ImageTiles.Images.SetKeyName(22, "")
        Me.ImageTiles.Images.SetKeyName(23, "")
        Me.ImageTiles.Images.SetKeyName(24, "")
        Me.ImageTiles.Images.SetKeyName(25, "")
        Me.ImageTiles.Images.SetKeyName(26, "")
        Me.ImageTiles.Images.SetKeyName(27, "")
        Me.ImageTiles.Images.SetKeyName(28, "")
        Me.ImageTiles.Images.SetKeyName(29, "")
        Me.ImageTiles.Images.SetKeyName(30, "")
        Me.ImageTiles.Images.SetKeyName(31, "")
        Me.ImageTiles.Images.SetKeyName(32, "")
        Me.ImageTiles.Images.SetKeyName(33, "")
        Me.ImageTiles.Images.SetKeyName(34, "")
        Me.ImageTiles.Images.SetKeyName(35, "")
        Me.ImageTiles.Images.SetKeyName(36, "")
        Me.ImageTiles.Images.SetKeyName(37, "")
        Me.ImageTiles.Images.SetKeyName(38, "")
        Me.ImageTiles.Images.SetKeyName(39, "")
        Me.ImageTiles.Images.SetKeyName(40, "")
        Me.ImageTiles.Images.SetKeyName(41, "")
        Me.ImageTiles.Images.SetKeyName(42, "")
        Me.ImageTiles.Images.SetKeyName(43, "")
        Me.ImageTiles.Images.SetKeyName(44, "")
        Me.ImageTiles.Images.SetKeyName(45, "")
        Me.ImageTiles.Images.SetKeyName(46, "")
        Me.ImageTiles.Images.SetKeyName(47, "")
        Me.ImageTiles.Images.SetKeyName(48, "")
        Me.ImageTiles.Images.SetKeyName(49, "")
        Me.ImageTiles.Images.SetKeyName(50, "")
        Me.ImageTiles.Images.SetKeyName(51, "")
        Me.ImageTiles.Images.SetKeyName(52, "")
        Me.ImageTiles.Images.SetKeyName(53, "")
        Me.ImageTiles.Images.SetKeyName(54, "")
        Me.ImageTiles.Images.SetKeyName(55, "")
        Me.ImageTiles.Images.SetKeyName(56, "")
        Me.ImageTiles.Images.SetKeyName(57, "")
        Me.ImageTiles.Images.SetKeyName(58, "")
        Me.ImageTiles.Images.SetKeyName(59, "")
        Me.ImageTiles.Images.SetKeyName(60, "")
        Me.ImageTiles.Images.SetKeyName(61, "")
        Me.ImageTiles.Images.SetKeyName(62, "")
        Me.ImageTiles.Images.SetKeyName(63, "")
        Me.ImageTiles.Images.SetKeyName(64, "")
        Me.ImageTiles.Images.SetKeyName(65, "")
        Me.ImageTiles.Images.SetKeyName(66, "")
        Me.ImageTiles.Images.SetKeyName(67, "")
        Me.ImageTiles.Images.SetKeyName(68, "")
        Me.ImageTiles.Images.SetKeyName(69, "")
        Me.ImageTiles.Images.SetKeyName(70, "")
        Me.ImageTiles.Images.SetKeyName(71, "")
        Me.ImageTiles.Images.SetKeyName(72, "")
        Me.ImageTiles.Images.SetKeyName(73, "")
        Me.ImageTiles.Images.SetKeyName(74, "")
        Me.ImageTiles.Images.SetKeyName(75, "")
        Me.ImageTiles.Images.SetKeyName(76, "")
        Me.ImageTiles.Images.SetKeyName(77, "")
        Me.ImageTiles.Images.SetKeyName(78, "")
        Me.ImageTiles.Images.SetKeyName(79, "")
        Me.ImageTiles.Images.SetKeyName(80, "")
        Me.ImageTiles.Images.SetKeyName(81, "")
        Me.ImageTiles.Images.SetKeyName(82, "")
        Me.ImageTiles.Images.SetKeyName(83, "")
        Me.ImageTiles.Images.SetKeyName(84, "")
        Me.ImageTiles.Images.SetKeyName(85, "")
        Me.ImageTiles.Images.SetKeyName(86, "")
        Me.ImageTiles.Images.SetKeyName(87, "")
        Me.ImageTiles.Images.SetKeyName(88, "")
        Me.ImageTiles.Images.SetKeyName(89, "")
        Me.ImageTiles.Images.SetKeyName(90, "")
        Me.ImageTiles.Images.SetKeyName(91, "")
        Me.ImageTiles.Images.SetKeyName(92, "")
        Me.ImageTiles.Images.SetKeyName(93, "")
        Me.ImageTiles.Images.SetKeyName(94, "")
        Me.ImageTiles.Images.SetKeyName(95, "")
        Me.ImageTiles.Images.SetKeyName(96, "")
        Me.ImageTiles.Images.SetKeyName(97, "")
        Me.ImageTiles.Images.SetKeyName(98, "")
        Me.ImageTiles.Images.SetKeyName(99, "")
        Me.ImageTiles.Images.SetKeyName(100, "")
        Me.ImageTiles.Images.SetKeyName(101, "")
        Me.ImageTiles.Images.SetKeyName(102, "")
        Me.ImageTiles.Images.SetKeyName(103, "")
        Me.ImageTiles.Images.SetKeyName(104, "")
        Me.ImageTiles.Images.SetKeyName(105, "")
        Me.ImageTiles.Images.SetKeyName(106, "")
        Me.ImageTiles.Images.SetKeyName(107, "")
        Me.ImageTiles.Images.SetKeyName(108, "")
        Me.ImageTiles.Images.SetKeyName(109, "")
        Me.ImageTiles.Images.SetKeyName(110, "")
        Me.ImageTiles.Images.SetKeyName(111, "")
        Me.ImageTiles.Images.SetKeyName(112, "")
        Me.ImageTiles.Images.SetKeyName(113, "")
        Me.ImageTiles.Images.SetKeyName(114, "")
        Me.ImageTiles.Images.SetKeyName(115, "")
        Me.ImageTiles.Images.SetKeyName(116, "")
        Me.ImageTiles.Images.SetKeyName(117, "")
        Me.ImageTiles.Images.SetKeyName(118, "")
        Me.ImageTiles.Images.SetKeyName(119, "")
        Me.ImageTiles.Images.SetKeyName(120, "")
        Me.ImageTiles.Images.SetKeyName(121, "")
        Me.ImageTiles.Images.SetKeyName(122, "")
        '
        'ImageFaces
        '
        Me.ImageFaces.ImageStream = CType(resources.GetObject("ImageFaces.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageFaces.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageFaces.Images.SetKeyName(0, "")
        Me.ImageFaces.Images.SetKeyName(1, "")
        Me.ImageFaces.Images.SetKeyName(2, "")
        Me.ImageFaces.Images.SetKeyName(3, "")
        Me.ImageFaces.Images.SetKeyName(4, "")
        Me.ImageFaces.Images.SetKeyName(5, "")
        Me.ImageFaces.Images.SetKeyName(6, "")
        Me.ImageFaces.Images.SetKeyName(7, "")
        Me.ImageFaces.Images.SetKeyName(8, "")
        Me.ImageFaces.Images.SetKeyName(9, "")
        Me.ImageFaces.Images.SetKeyName(10, "Image63.gif")
        Me.ImageFaces.Images.SetKeyName(11, "Image44.gif")
        Me.ImageFaces.Images.SetKeyName(12, "Image4.gif")
        Me.ImageFaces.Images.SetKeyName(13, "Image23.gif")
        Me.ImageFaces.Images.SetKeyName(14, "Image11.gif")
        Me.ImageFaces.Images.SetKeyName(15, "Image67.gif")
        Me.ImageFaces.Images.SetKeyName(16, "Image31.gif")
        Me.ImageFaces.Images.SetKeyName(17, "Image24.gif")
        Me.ImageFaces.Images.SetKeyName(18, "Image20.gif")
        Me.ImageFaces.Images.SetKeyName(19, "image37.gif")
        Me.ImageFaces.Images.SetKeyName(20, "Image17.gif")
        Me.ImageFaces.Images.SetKeyName(21, "Image36.gif")
        Me.ImageFaces.Images.SetKeyName(22, "Image66.gif")
        Me.ImageFaces.Images.SetKeyName(23, "Image48.gif")
        Me.ImageFaces.Images.SetKeyName(24, "Image49.gif")
        Me.ImageFaces.Images.SetKeyName(25, "Image41.gif")
        '
        'ImageWalking
        '
        Me.ImageWalking.ImageStream = CType(resources.GetObject("ImageWalking.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageWalking.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.ImageWalking.Images.SetKeyName(0, "")
        Me.ImageWalking.Images.SetKeyName(1, "")
        Me.ImageWalking.Images.SetKeyName(2, "")
        Me.ImageWalking.Images.SetKeyName(3, "")
        Me.ImageWalking.Images.SetKeyName(4, "")
        Me.ImageWalking.Images.SetKeyName(5, "")
        Me.ImageWalking.Images.SetKeyName(6, "")
        Me.ImageWalking.Images.SetKeyName(7, "")
        Me.ImageWalking.Images.SetKeyName(8, "")
        Me.ImageWalking.Images.SetKeyName(9, "")
        Me.ImageWalking.Images.SetKeyName(10, "")
        Me.ImageWalking.Images.SetKeyName(11, "")
        Me.ImageWalking.Images.SetKeyName(12, "")
        Me.ImageWalking.Images.SetKeyName(13, "")
        Me.ImageWalking.Images.SetKeyName(14, "")
        Me.ImageWalking.Images.SetKeyName(15, "")
        Me.ImageWalking.Images.SetKeyName(16, "")
        Me.ImageWalking.Images.SetKeyName(17, "")
        Me.ImageWalking.Images.SetKeyName(18, "")
        Me.ImageWalking.Images.SetKeyName(19, "")
        Me.ImageWalking.Images.SetKeyName(20, "")
        Me.ImageWalking.Images.SetKeyName(21, "")
        Me.ImageWalking.Images.SetKeyName(22, "")
        Me.ImageWalking.Images.SetKeyName(23, "")
        Me.ImageWalking.Images.SetKeyName(24, "")
        Me.ImageWalking.Images.SetKeyName(25, "")
        Me.ImageWalking.Images.SetKeyName(26, "")
        Me.ImageWalking.Images.SetKeyName(27, "")
        Me.ImageWalking.Images.SetKeyName(28, "")
        Me.ImageWalking.Images.SetKeyName(29, "")
        Me.ImageWalking.Images.SetKeyName(30, "")
        Me.ImageWalking.Images.SetKeyName(31, "")
        Me.ImageWalking.Images.SetKeyName(32, "")
        Me.ImageWalking.Images.SetKeyName(33, "")
        Me.ImageWalking.Images.SetKeyName(34, "")
        Me.ImageWalking.Images.SetKeyName(35, "")
        Me.ImageWalking.Images.SetKeyName(36, "")
        Me.ImageWalking.Images.SetKeyName(37, "")
        Me.ImageWalking.Images.SetKeyName(38, "")
        Me.ImageWalking.Images.SetKeyName(39, "")
        Me.ImageWalking.Images.SetKeyName(40, "")
        Me.ImageWalking.Images.SetKeyName(41, "")
        Me.ImageWalking.Images.SetKeyName(42, "")
        Me.ImageWalking.Images.SetKeyName(43, "")
        Me.ImageWalking.Images.SetKeyName(44, "")
        Me.ImageWalking.Images.SetKeyName(45, "")
        Me.ImageWalking.Images.SetKeyName(46, "")
        Me.ImageWalking.Images.SetKeyName(47, "")
        Me.ImageWalking.Images.SetKeyName(48, "")
        Me.ImageWalking.Images.SetKeyName(49, "")
        Me.ImageWalking.Images.SetKeyName(50, "")
        Me.ImageWalking.Images.SetKeyName(51, "")
        Me.ImageWalking.Images.SetKeyName(52, "")
        Me.ImageWalking.Images.SetKeyName(53, "")
        Me.ImageWalking.Images.SetKeyName(54, "")
        Me.ImageWalking.Images.SetKeyName(55, "")
        Me.ImageWalking.Images.SetKeyName(56, "")
        Me.ImageWalking.Images.SetKeyName(57, "")
        Me.ImageWalking.Images.SetKeyName(58, "")
        Me.ImageWalking.Images.SetKeyName(59, "")
        Me.ImageWalking.Images.SetKeyName(60, "")
        Me.ImageWalking.Images.SetKeyName(61, "")
        Me.ImageWalking.Images.SetKeyName(62, "")
        Me.ImageWalking.Images.SetKeyName(63, "")
        Me.ImageWalking.Images.SetKeyName(64, "")
        Me.ImageWalking.Images.SetKeyName(65, "")
        Me.ImageWalking.Images.SetKeyName(66, "")
        Me.ImageWalking.Images.SetKeyName(67, "")
        Me.ImageWalking.Images.SetKeyName(68, "")
        Me.ImageWalking.Images.SetKeyName(69, "")
        Me.ImageWalking.Images.SetKeyName(70, "")
        Me.ImageWalking.Images.SetKeyName(71, "")
        Me.ImageWalking.Images.SetKeyName(72, "")
        Me.ImageWalking.Images.SetKeyName(73, "")
        Me.ImageWalking.Images.SetKeyName(74, "")
        Me.ImageWalking.Images.SetKeyName(75, "")
        Me.ImageWalking.Images.SetKeyName(76, "")
        Me.ImageWalking.Images.SetKeyName(77, "")
        Me.ImageWalking.Images.SetKeyName(78, "")
        Me.ImageWalking.Images.SetKeyName(79, "")
        Me.ImageWalking.Images.SetKeyName(80, "")
        Me.ImageWalking.Images.SetKeyName(81, "")
        Me.ImageWalking.Images.SetKeyName(82, "")
        Me.ImageWalking.Images.SetKeyName(83, "")
        '
        'ImageArmor
        '
        Me.ImageArmor.ImageStream = CType(resources.GetObject("ImageArmor.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageArmor.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageArmor.Images.SetKeyName(0, "")
        Me.ImageArmor.Images.SetKeyName(1, "")
        Me.ImageArmor.Images.SetKeyName(2, "")
        Me.ImageArmor.Images.SetKeyName(3, "")
        '
        'ImageHelmet
        '
        Me.ImageHelmet.ImageStream = CType(resources.GetObject("ImageHelmet.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageHelmet.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageHelmet.Images.SetKeyName(0, "")
        Me.ImageHelmet.Images.SetKeyName(1, "")
        Me.ImageHelmet.Images.SetKeyName(2, "")
        Me.ImageHelmet.Images.SetKeyName(3, "")
        '
        'ImageSpells
        '
        Me.ImageSpells.ImageStream = CType(resources.GetObject("ImageSpells.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageSpells.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageSpells.Images.SetKeyName(0, "")
        Me.ImageSpells.Images.SetKeyName(1, "")
        Me.ImageSpells.Images.SetKeyName(2, "")
        Me.ImageSpells.Images.SetKeyName(3, "")
        Me.ImageSpells.Images.SetKeyName(4, "")
        Me.ImageSpells.Images.SetKeyName(5, "")
        Me.ImageSpells.Images.SetKeyName(6, "")
        Me.ImageSpells.Images.SetKeyName(7, "")
        Me.ImageSpells.Images.SetKeyName(8, "")
        Me.ImageSpells.Images.SetKeyName(9, "")
        Me.ImageSpells.Images.SetKeyName(10, "")
        Me.ImageSpells.Images.SetKeyName(11, "")
        Me.ImageSpells.Images.SetKeyName(12, "")
        Me.ImageSpells.Images.SetKeyName(13, "")
        Me.ImageSpells.Images.SetKeyName(14, "")
        Me.ImageSpells.Images.SetKeyName(15, "")
        Me.ImageSpells.Images.SetKeyName(16, "")
        Me.ImageSpells.Images.SetKeyName(17, "")
        Me.ImageSpells.Images.SetKeyName(18, "")
        Me.ImageSpells.Images.SetKeyName(19, "")
        Me.ImageSpells.Images.SetKeyName(20, "")
        Me.ImageSpells.Images.SetKeyName(21, "")
        Me.ImageSpells.Images.SetKeyName(22, "")
        Me.ImageSpells.Images.SetKeyName(23, "")
        Me.ImageSpells.Images.SetKeyName(24, "")
        Me.ImageSpells.Images.SetKeyName(25, "")
        Me.ImageSpells.Images.SetKeyName(26, "")
        Me.ImageSpells.Images.SetKeyName(27, "")
        '
        'ImageChicken
        '
        Me.ImageChicken.ImageStream = CType(resources.GetObject("ImageChicken.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageChicken.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageChicken.Images.SetKeyName(0, "")
        Me.ImageChicken.Images.SetKeyName(1, "")
        Me.ImageChicken.Images.SetKeyName(2, "")
        Me.ImageChicken.Images.SetKeyName(3, "")
        Me.ImageChicken.Images.SetKeyName(4, "")
        Me.ImageChicken.Images.SetKeyName(5, "")
        Me.ImageChicken.Images.SetKeyName(6, "")
        Me.ImageChicken.Images.SetKeyName(7, "")
        '
        'ImageItems
        '
        Me.ImageItems.ImageStream = CType(resources.GetObject("ImageItems.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageItems.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageItems.Images.SetKeyName(0, "")
        Me.ImageItems.Images.SetKeyName(1, "")
        Me.ImageItems.Images.SetKeyName(2, "")
        Me.ImageItems.Images.SetKeyName(3, "")
        Me.ImageItems.Images.SetKeyName(4, "")
        Me.ImageItems.Images.SetKeyName(5, "")
        Me.ImageItems.Images.SetKeyName(6, "")
        Me.ImageItems.Images.SetKeyName(7, "")
        Me.ImageItems.Images.SetKeyName(8, "")
        Me.ImageItems.Images.SetKeyName(9, "")
        Me.ImageItems.Images.SetKeyName(10, "")
        '
        'ImageClaw
        '
        Me.ImageClaw.ImageStream = CType(resources.GetObject("ImageClaw.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageClaw.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageClaw.Images.SetKeyName(0, "")
        Me.ImageClaw.Images.SetKeyName(1, "")
        Me.ImageClaw.Images.SetKeyName(2, "")
        Me.ImageClaw.Images.SetKeyName(3, "")
        '
        'ImageChickenWalking
        '
        Me.ImageChickenWalking.ImageStream = CType(resources.GetObject("ImageChickenWalking.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageChickenWalking.TransparentColor = System.Drawing.Color.White
        Me.ImageChickenWalking.Images.SetKeyName(0, "")
        Me.ImageChickenWalking.Images.SetKeyName(1, "")
        Me.ImageChickenWalking.Images.SetKeyName(2, "")
        Me.ImageChickenWalking.Images.SetKeyName(3, "")
        Me.ImageChickenWalking.Images.SetKeyName(4, "")
        Me.ImageChickenWalking.Images.SetKeyName(5, "")
        Me.ImageChickenWalking.Images.SetKeyName(6, "")
        Me.ImageChickenWalking.Images.SetKeyName(7, "")
        Me.ImageChickenWalking.Images.SetKeyName(8, "")
        Me.ImageChickenWalking.Images.SetKeyName(9, "")
        Me.ImageChickenWalking.Images.SetKeyName(10, "")
        Me.ImageChickenWalking.Images.SetKeyName(11, "")
        Me.ImageChickenWalking.Images.SetKeyName(12, "")
        Me.ImageChickenWalking.Images.SetKeyName(13, "")
        Me.ImageChickenWalking.Images.SetKeyName(14, "")
        Me.ImageChickenWalking.Images.SetKeyName(15, "")
        Me.ImageChickenWalking.Images.SetKeyName(16, "")
        Me.ImageChickenWalking.Images.SetKeyName(17, "")
        Me.ImageChickenWalking.Images.SetKeyName(18, "")
        Me.ImageChickenWalking.Images.SetKeyName(19, "")
        Me.ImageChickenWalking.Images.SetKeyName(20, "")
        Me.ImageChickenWalking.Images.SetKeyName(21, "")
        Me.ImageChickenWalking.Images.SetKeyName(22, "")
        Me.ImageChickenWalking.Images.SetKeyName(23, "")
        Me.ImageChickenWalking.Images.SetKeyName(24, "")
        Me.ImageChickenWalking.Images.SetKeyName(25, "")
        Me.ImageChickenWalking.Images.SetKeyName(26, "")
        Me.ImageChickenWalking.Images.SetKeyName(27, "")
        Me.ImageChickenWalking.Images.SetKeyName(28, "")
        Me.ImageChickenWalking.Images.SetKeyName(29, "")
        Me.ImageChickenWalking.Images.SetKeyName(30, "")
        Me.ImageChickenWalking.Images.SetKeyName(31, "")
        Me.ImageChickenWalking.Images.SetKeyName(32, "")
        Me.ImageChickenWalking.Images.SetKeyName(33, "")
        Me.ImageChickenWalking.Images.SetKeyName(34, "")
        Me.ImageChickenWalking.Images.SetKeyName(35, "")
        Me.ImageChickenWalking.Images.SetKeyName(36, "")
        Me.ImageChickenWalking.Images.SetKeyName(37, "")
        Me.ImageChickenWalking.Images.SetKeyName(38, "")
        Me.ImageChickenWalking.Images.SetKeyName(39, "")
        Me.ImageChickenWalking.Images.SetKeyName(40, "")
        Me.ImageChickenWalking.Images.SetKeyName(41, "")
        Me.ImageChickenWalking.Images.SetKeyName(42, "")
        Me.ImageChickenWalking.Images.SetKeyName(43, "")
        Me.ImageChickenWalking.Images.SetKeyName(44, "")
        Me.ImageChickenWalking.Images.SetKeyName(45, "")
        Me.ImageChickenWalking.Images.SetKeyName(46, "")
        Me.ImageChickenWalking.Images.SetKeyName(47, "")
        Me.ImageChickenWalking.Images.SetKeyName(48, "")
        Me.ImageChickenWalking.Images.SetKeyName(49, "")
        Me.ImageChickenWalking.Images.SetKeyName(50, "")
        Me.ImageChickenWalking.Images.SetKeyName(51, "")
        Me.ImageChickenWalking.Images.SetKeyName(52, "")
        Me.ImageChickenWalking.Images.SetKeyName(53, "")
        Me.ImageChickenWalking.Images.SetKeyName(54, "")
        Me.ImageChickenWalking.Images.SetKeyName(55, "")
        Me.ImageChickenWalking.Images.SetKeyName(56, "")
        Me.ImageChickenWalking.Images.SetKeyName(57, "")
        Me.ImageChickenWalking.Images.SetKeyName(58, "")
        Me.ImageChickenWalking.Images.SetKeyName(59, "")
        Me.ImageChickenWalking.Images.SetKeyName(60, "")
        Me.ImageChickenWalking.Images.SetKeyName(61, "")
        Me.ImageChickenWalking.Images.SetKeyName(62, "")
        Me.ImageChickenWalking.Images.SetKeyName(63, "")
        '
        'picTileArrowLeft
        '
        Me.picTileArrowLeft.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowLeft.Image = CType(resources.GetObject("picTileArrowLeft.Image"), System.Drawing.Image)
        Me.picTileArrowLeft.InitialImage = Nothing
        Me.picTileArrowLeft.Location = New System.Drawing.Point(32, 112)
        Me.picTileArrowLeft.Name = "picTileArrowLeft"
        Me.picTileArrowLeft.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowLeft.TabIndex = 125
        Me.picTileArrowLeft.TabStop = False
        '
        'picTileArrowRight
        '
        Me.picTileArrowRight.BackColor = System.Drawing.Color.Transparent
        Me.picTileArrowRight.Image = CType(resources.GetObject("picTileArrowRight.Image"), System.Drawing.Image)
        Me.picTileArrowRight.InitialImage = Nothing
        Me.picTileArrowRight.Location = New System.Drawing.Point(152, 112)
        Me.picTileArrowRight.Name = "picTileArrowRight"
        Me.picTileArrowRight.Size = New System.Drawing.Size(32, 32)
        Me.picTileArrowRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTileArrowRight.TabIndex = 124
        Me.picTileArrowRight.TabStop = False
        '
        'picNone
        '
        Me.picNone.BackColor = System.Drawing.Color.Transparent
        Me.picNone.Image = CType(resources.GetObject("picNone.Image"), System.Drawing.Image)
        Me.picNone.InitialImage = Nothing
        Me.picNone.Location = New System.Drawing.Point(8, 16)
        Me.picNone.Name = "picNone"
        Me.picNone.Size = New System.Drawing.Size(64, 64)
        Me.picNone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNone.TabIndex = 126
        Me.picNone.TabStop = False
        '
        'ImageHeroFaces
        '
        Me.ImageHeroFaces.ImageStream = CType(resources.GetObject("ImageHeroFaces.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageHeroFaces.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageHeroFaces.Images.SetKeyName(0, "")
        Me.ImageHeroFaces.Images.SetKeyName(1, "")
        Me.ImageHeroFaces.Images.SetKeyName(2, "")
        Me.ImageHeroFaces.Images.SetKeyName(3, "")
        Me.ImageHeroFaces.Images.SetKeyName(4, "")
        Me.ImageHeroFaces.Images.SetKeyName(5, "")
        Me.ImageHeroFaces.Images.SetKeyName(6, "")
        '
        'frmGraphics
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(224, 184)
        Me.Controls.Add(Me.picNone)
        Me.Controls.Add(Me.picTileArrowLeft)
        Me.Controls.Add(Me.picTileArrowRight)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmGraphics"
        CType(Me.picTileArrowLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTileArrowRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

Partial Class frmBattle
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBattle))
        Me.imgBackground = New System.Windows.Forms.Panel()
        Me.lblTalk1 = New System.Windows.Forms.Label()
        Me.picCallout1 = New System.Windows.Forms.PictureBox()
        Me.picChicken4 = New System.Windows.Forms.PictureBox()
        Me.picChicken3 = New System.Windows.Forms.PictureBox()
        Me.imgAttackYou = New System.Windows.Forms.PictureBox()
        Me.imgAttackMe = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblDamage2 = New System.Windows.Forms.Label()
        Me.lblDamage1 = New System.Windows.Forms.Label()
        Me.picChicken2 = New System.Windows.Forms.PictureBox()
        Me.picChicken1 = New System.Windows.Forms.PictureBox()
        Me.lblTalk2 = New System.Windows.Forms.Label()
        Me.picCallout2 = New System.Windows.Forms.PictureBox()
        Me.picStand2 = New System.Windows.Forms.PictureBox()
        Me.picStand = New System.Windows.Forms.PictureBox()
        Me.skill21 = New System.Windows.Forms.PictureBox()
        Me.skill20 = New System.Windows.Forms.PictureBox()
        Me.skill19 = New System.Windows.Forms.PictureBox()
        Me.skill18 = New System.Windows.Forms.PictureBox()
        Me.skill17 = New System.Windows.Forms.PictureBox()
        Me.skill16 = New System.Windows.Forms.PictureBox()
        Me.skill15 = New System.Windows.Forms.PictureBox()
        Me.skill14 = New System.Windows.Forms.PictureBox()
        Me.skill13 = New System.Windows.Forms.PictureBox()
        Me.skill12 = New System.Windows.Forms.PictureBox()
        Me.skill11 = New System.Windows.Forms.PictureBox()
        Me.skill10 = New System.Windows.Forms.PictureBox()
        Me.skill9 = New System.Windows.Forms.PictureBox()
        Me.skill8 = New System.Windows.Forms.PictureBox()
        Me.skill7 = New System.Windows.Forms.PictureBox()
        Me.skill6 = New System.Windows.Forms.PictureBox()
        Me.skill5 = New System.Windows.Forms.PictureBox()
        Me.skill4 = New System.Windows.Forms.PictureBox()
        Me.skill3 = New System.Windows.Forms.PictureBox()
        Me.skill2 = New System.Windows.Forms.PictureBox()
        Me.skill1 = New System.Windows.Forms.PictureBox()
        Me.picEnemy26 = New System.Windows.Forms.PictureBox()
        Me.picEnemy25 = New System.Windows.Forms.PictureBox()
        Me.picEnemy24 = New System.Windows.Forms.PictureBox()
        Me.picEnemy23 = New System.Windows.Forms.PictureBox()
        Me.picEnemy22 = New System.Windows.Forms.PictureBox()
        Me.picEnemy21 = New System.Windows.Forms.PictureBox()
        Me.picEnemy20 = New System.Windows.Forms.PictureBox()
        Me.picEnemy19 = New System.Windows.Forms.PictureBox()
        Me.picEnemy17 = New System.Windows.Forms.PictureBox()
        Me.picEnemy16 = New System.Windows.Forms.PictureBox()
        Me.picEnemy15 = New System.Windows.Forms.PictureBox()
        Me.picEnemy14 = New System.Windows.Forms.PictureBox()
        Me.picEnemy13 = New System.Windows.Forms.PictureBox()
        Me.picEnemy12 = New System.Windows.Forms.PictureBox()
        Me.picEnemy11 = New System.Windows.Forms.PictureBox()
        Me.picEnemy10 = New System.Windows.Forms.PictureBox()
        Me.picEnemy9 = New System.Windows.Forms.PictureBox()
        Me.picEnemy8 = New System.Windows.Forms.PictureBox()
        Me.picEnemy7 = New System.Windows.Forms.PictureBox()
        Me.picEnemy6 = New System.Windows.Forms.PictureBox()
        Me.picEnemy5 = New System.Windows.Forms.PictureBox()
        Me.picEnemy4 = New System.Windows.Forms.PictureBox()
        Me.picEnemy3 = New System.Windows.Forms.PictureBox()
        Me.picEnemy2 = New System.Windows.Forms.PictureBox()
        Me.picEnemy1 = New System.Windows.Forms.PictureBox()
        Me.imgHero = New System.Windows.Forms.PictureBox()
        Me.picArmor1 = New System.Windows.Forms.PictureBox()
        Me.picWeapon1 = New System.Windows.Forms.PictureBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lblName2 = New System.Windows.Forms.Label()
        Me.picWeapon2 = New System.Windows.Forms.PictureBox()
        Me.picArmor2 = New System.Windows.Forms.PictureBox()
        Me.imgHero2 = New System.Windows.Forms.PictureBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.pic5 = New System.Windows.Forms.PictureBox()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.pic4 = New System.Windows.Forms.PictureBox()
        Me.tmrSpeed1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSpeed2 = New System.Windows.Forms.Timer(Me.components)
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.lblWeapon1 = New System.Windows.Forms.Label()
        Me.lblArmor1 = New System.Windows.Forms.Label()
        Me.lblWeapon2 = New System.Windows.Forms.Label()
        Me.lblArmor2 = New System.Windows.Forms.Label()
        Me.txtText = New System.Windows.Forms.TextBox()
        Me.lblHealth1 = New System.Windows.Forms.Label()
        Me.lblSkill1 = New System.Windows.Forms.Label()
        Me.lblBehavior1 = New System.Windows.Forms.Label()
        Me.lblSpeed1 = New System.Windows.Forms.Label()
        Me.lblSpeed2 = New System.Windows.Forms.Label()
        Me.lblBehavior2 = New System.Windows.Forms.Label()
        Me.lblSkill2 = New System.Windows.Forms.Label()
        Me.lblHealth2 = New System.Windows.Forms.Label()
        Me.lblStatus2 = New System.Windows.Forms.Label()
        Me.tmrHeroDead = New System.Windows.Forms.Timer(Me.components)
        Me.tmrEnemyDead = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTaunt = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTaunt2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTauntClean = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTauntClean2 = New System.Windows.Forms.Timer(Me.components)
        Me.lblAutoBattle = New System.Windows.Forms.Label()
        Me.tmrDamage1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrDamage2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrChickenWalk1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrChickenWalk2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrBlood = New System.Windows.Forms.Timer(Me.components)
        Me.tmrAni1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrAni2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSpecialAbility = New System.Windows.Forms.Timer(Me.components)
        Me.tmrKeepAlive = New System.Windows.Forms.Timer(Me.components)
        Me.skill24 = New System.Windows.Forms.PictureBox()
        Me.skill23 = New System.Windows.Forms.PictureBox()
        Me.skill22 = New System.Windows.Forms.PictureBox()
        Me.barHealthYou = New System.Windows.Forms.ProgressBar()
        Me.barSkillYou = New System.Windows.Forms.ProgressBar()
        Me.barSkillMe = New System.Windows.Forms.ProgressBar()
        Me.barHealthMe = New System.Windows.Forms.ProgressBar()
        Me.barSpeedMe = New System.Windows.Forms.ProgressBar()
        Me.barSpeedYou = New System.Windows.Forms.ProgressBar()
        Me.barBehaviorME = New System.Windows.Forms.ProgressBar()
        Me.barBehaviorYOU = New System.Windows.Forms.ProgressBar()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblPower1 = New System.Windows.Forms.Label()
        Me.lblDefense1 = New System.Windows.Forms.Label()
        Me.lblHit1 = New System.Windows.Forms.Label()
        Me.lblPower2 = New System.Windows.Forms.Label()
        Me.lblDefense2 = New System.Windows.Forms.Label()
        Me.lblHit2 = New System.Windows.Forms.Label()
        Me.lblRank = New System.Windows.Forms.Label()
        Me.lblRank2 = New System.Windows.Forms.Label()
        Me.picStats1 = New System.Windows.Forms.PictureBox()
        Me.picStats2 = New System.Windows.Forms.PictureBox()
        Me.lblChickenName2 = New System.Windows.Forms.Label()
        Me.lblChickenName1 = New System.Windows.Forms.Label()
        Me.picEnemy27 = New System.Windows.Forms.PictureBox()
        Me.picEnemy18 = New System.Windows.Forms.PictureBox()
        Me.imgBackground.SuspendLayout()
        CType(Me.picCallout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAttackYou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAttackMe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChicken1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCallout2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStand2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgHero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWeapon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWeapon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArmor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgHero2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skill22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStats1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStats2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEnemy18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgBackground
        '
        Me.imgBackground.BackColor = System.Drawing.Color.Silver
        Me.imgBackground.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imgBackground.CausesValidation = False
        Me.imgBackground.Controls.Add(Me.lblTalk1)
        Me.imgBackground.Controls.Add(Me.picCallout1)
        Me.imgBackground.Controls.Add(Me.picChicken4)
        Me.imgBackground.Controls.Add(Me.picChicken3)
        Me.imgBackground.Controls.Add(Me.imgAttackYou)
        Me.imgBackground.Controls.Add(Me.imgAttackMe)
        Me.imgBackground.Controls.Add(Me.PictureBox1)
        Me.imgBackground.Controls.Add(Me.PictureBox21)
        Me.imgBackground.Controls.Add(Me.PictureBox20)
        Me.imgBackground.Controls.Add(Me.PictureBox19)
        Me.imgBackground.Controls.Add(Me.PictureBox18)
        Me.imgBackground.Controls.Add(Me.PictureBox17)
        Me.imgBackground.Controls.Add(Me.PictureBox9)
        Me.imgBackground.Controls.Add(Me.PictureBox10)
        Me.imgBackground.Controls.Add(Me.PictureBox11)
        Me.imgBackground.Controls.Add(Me.PictureBox12)
        Me.imgBackground.Controls.Add(Me.PictureBox13)
        Me.imgBackground.Controls.Add(Me.PictureBox14)
        Me.imgBackground.Controls.Add(Me.PictureBox15)
        Me.imgBackground.Controls.Add(Me.PictureBox16)
        Me.imgBackground.Controls.Add(Me.PictureBox5)
        Me.imgBackground.Controls.Add(Me.PictureBox6)
        Me.imgBackground.Controls.Add(Me.PictureBox7)
        Me.imgBackground.Controls.Add(Me.PictureBox8)
        Me.imgBackground.Controls.Add(Me.PictureBox3)
        Me.imgBackground.Controls.Add(Me.PictureBox4)
        Me.imgBackground.Controls.Add(Me.PictureBox2)
        Me.imgBackground.Controls.Add(Me.lblDamage2)
        Me.imgBackground.Controls.Add(Me.lblDamage1)
        Me.imgBackground.Controls.Add(Me.picChicken2)
        Me.imgBackground.Controls.Add(Me.picChicken1)
        Me.imgBackground.Controls.Add(Me.lblTalk2)
        Me.imgBackground.Controls.Add(Me.picCallout2)
        Me.imgBackground.Controls.Add(Me.picStand2)
        Me.imgBackground.Controls.Add(Me.picStand)
        Me.imgBackground.Location = New System.Drawing.Point(16, 200)
        Me.imgBackground.Name = "imgBackground"
        Me.imgBackground.Size = New System.Drawing.Size(768, 336)
        Me.imgBackground.TabIndex = 0
        '
        'lblTalk1
        '
        Me.lblTalk1.BackColor = System.Drawing.Color.White
        Me.lblTalk1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTalk1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblTalk1.Location = New System.Drawing.Point(12, 208)
        Me.lblTalk1.Name = "lblTalk1"
        Me.lblTalk1.Size = New System.Drawing.Size(200, 16)
        Me.lblTalk1.TabIndex = 181
        Me.lblTalk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTalk1.Visible = False
        '
        'picCallout1
        '
        Me.picCallout1.BackColor = System.Drawing.Color.Transparent
        Me.picCallout1.Image = CType(resources.GetObject("picCallout1.Image"), System.Drawing.Image)
        Me.picCallout1.Location = New System.Drawing.Point(3, 200)
        Me.picCallout1.Name = "picCallout1"
        Me.picCallout1.Size = New System.Drawing.Size(216, 32)
        Me.picCallout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCallout1.TabIndex = 273
        Me.picCallout1.TabStop = False
        Me.picCallout1.Visible = False
        '
        'picChicken4
        '
        Me.picChicken4.BackColor = System.Drawing.Color.Transparent
        Me.picChicken4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picChicken4.ErrorImage = Nothing
        Me.picChicken4.InitialImage = Nothing
        Me.picChicken4.Location = New System.Drawing.Point(472, 136)
        Me.picChicken4.Name = "picChicken4"
        Me.picChicken4.Size = New System.Drawing.Size(32, 32)
        Me.picChicken4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken4.TabIndex = 272
        Me.picChicken4.TabStop = False
        '
        'picChicken3
        '
        Me.picChicken3.BackColor = System.Drawing.Color.Transparent
        Me.picChicken3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picChicken3.ErrorImage = Nothing
        Me.picChicken3.InitialImage = Nothing
        Me.picChicken3.Location = New System.Drawing.Point(424, 136)
        Me.picChicken3.Name = "picChicken3"
        Me.picChicken3.Size = New System.Drawing.Size(32, 32)
        Me.picChicken3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChicken3.TabIndex = 271
        Me.picChicken3.TabStop = False
        '
        'imgAttackYou
        '
        Me.imgAttackYou.BackColor = System.Drawing.Color.Transparent
        Me.imgAttackYou.InitialImage = Nothing
        Me.imgAttackYou.Location = New System.Drawing.Point(688, 40)
        Me.imgAttackYou.Name = "imgAttackYou"
        Me.imgAttackYou.Size = New System.Drawing.Size(26, 26)
        Me.imgAttackYou.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAttackYou.TabIndex = 270
        Me.imgAttackYou.TabStop = False
        Me.imgAttackYou.Visible = False
        '
        'imgAttackMe
        '
        Me.imgAttackMe.BackColor = System.Drawing.Color.Transparent
        Me.imgAttackMe.InitialImage = Nothing
        Me.imgAttackMe.Location = New System.Drawing.Point(640, 40)
        Me.imgAttackMe.Name = "imgAttackMe"
        Me.imgAttackMe.Size = New System.Drawing.Size(26, 26)
        Me.imgAttackMe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAttackMe.TabIndex = 269
        Me.imgAttackMe.TabStop = False
        Me.imgAttackMe.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(352, 272)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 265
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox21.ErrorImage = Nothing
        Me.PictureBox21.InitialImage = Nothing
        Me.PictureBox21.Location = New System.Drawing.Point(384, 172)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 204
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox20.ErrorImage = Nothing
        Me.PictureBox20.InitialImage = Nothing
        Me.PictureBox20.Location = New System.Drawing.Point(352, 176)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 203
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox19.ErrorImage = Nothing
        Me.PictureBox19.InitialImage = Nothing
        Me.PictureBox19.Location = New System.Drawing.Point(440, 216)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 202
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox18.ErrorImage = Nothing
        Me.PictureBox18.InitialImage = Nothing
        Me.PictureBox18.Location = New System.Drawing.Point(424, 176)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 201
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox17.ErrorImage = Nothing
        Me.PictureBox17.InitialImage = Nothing
        Me.PictureBox17.Location = New System.Drawing.Point(376, 164)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 200
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.InitialImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(416, 256)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 198
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox10.ErrorImage = Nothing
        Me.PictureBox10.InitialImage = Nothing
        Me.PictureBox10.Location = New System.Drawing.Point(384, 288)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 199
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox11.ErrorImage = Nothing
        Me.PictureBox11.InitialImage = Nothing
        Me.PictureBox11.Location = New System.Drawing.Point(408, 208)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 196
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox12.ErrorImage = Nothing
        Me.PictureBox12.InitialImage = Nothing
        Me.PictureBox12.Location = New System.Drawing.Point(328, 264)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 197
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox13.ErrorImage = Nothing
        Me.PictureBox13.InitialImage = Nothing
        Me.PictureBox13.Location = New System.Drawing.Point(400, 264)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 194
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox14.ErrorImage = Nothing
        Me.PictureBox14.InitialImage = Nothing
        Me.PictureBox14.Location = New System.Drawing.Point(360, 272)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 195
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox15.ErrorImage = Nothing
        Me.PictureBox15.InitialImage = Nothing
        Me.PictureBox15.Location = New System.Drawing.Point(376, 240)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 192
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox16.ErrorImage = Nothing
        Me.PictureBox16.InitialImage = Nothing
        Me.PictureBox16.Location = New System.Drawing.Point(352, 208)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 193
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox5.ErrorImage = Nothing
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(456, 200)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 190
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox6.ErrorImage = Nothing
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(440, 272)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 191
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox7.ErrorImage = Nothing
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(448, 248)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 188
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.InitialImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(408, 288)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 189
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox3.ErrorImage = Nothing
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(352, 232)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 186
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(336, 296)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 187
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(400, 224)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 8)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 185
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'lblDamage2
        '
        Me.lblDamage2.AutoSize = True
        Me.lblDamage2.BackColor = System.Drawing.Color.Transparent
        Me.lblDamage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDamage2.Location = New System.Drawing.Point(517, 305)
        Me.lblDamage2.Name = "lblDamage2"
        Me.lblDamage2.Size = New System.Drawing.Size(23, 17)
        Me.lblDamage2.TabIndex = 183
        Me.lblDamage2.Text = "-5"
        Me.lblDamage2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDamage2.Visible = False
        '
        'lblDamage1
        '
        Me.lblDamage1.AutoSize = True
        Me.lblDamage1.BackColor = System.Drawing.Color.Transparent
        Me.lblDamage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDamage1.Location = New System.Drawing.Point(214, 296)
        Me.lblDamage1.Name = "lblDamage1"
        Me.lblDamage1.Size = New System.Drawing.Size(23, 17)
        Me.lblDamage1.TabIndex = 182
        Me.lblDamage1.Text = "-5"
        Me.lblDamage1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDamage1.Visible = False
        '
        'picChicken2
        '
        Me.picChicken2.BackColor = System.Drawing.Color.Transparent
        Me.picChicken2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picChicken2.ErrorImage = Nothing
        Me.picChicken2.InitialImage = Nothing
        Me.picChicken2.Location = New System.Drawing.Point(462, 210)
        Me.picChicken2.Name = "picChicken2"
        Me.picChicken2.Size = New System.Drawing.Size(32, 32)
        Me.picChicken2.TabIndex = 90
        Me.picChicken2.TabStop = False
        '
        'picChicken1
        '
        Me.picChicken1.BackColor = System.Drawing.Color.Transparent
        Me.picChicken1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picChicken1.ErrorImage = Nothing
        Me.picChicken1.InitialImage = Nothing
        Me.picChicken1.Location = New System.Drawing.Point(312, 216)
        Me.picChicken1.Name = "picChicken1"
        Me.picChicken1.Size = New System.Drawing.Size(32, 32)
        Me.picChicken1.TabIndex = 89
        Me.picChicken1.TabStop = False
        '
        'lblTalk2
        '
        Me.lblTalk2.BackColor = System.Drawing.Color.White
        Me.lblTalk2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTalk2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblTalk2.Location = New System.Drawing.Point(560, 208)
        Me.lblTalk2.Name = "lblTalk2"
        Me.lblTalk2.Size = New System.Drawing.Size(200, 16)
        Me.lblTalk2.TabIndex = 179
        Me.lblTalk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTalk2.Visible = False
        '
        'picCallout2
        '
        Me.picCallout2.BackColor = System.Drawing.Color.Transparent
        Me.picCallout2.Image = CType(resources.GetObject("picCallout2.Image"), System.Drawing.Image)
        Me.picCallout2.Location = New System.Drawing.Point(548, 200)
        Me.picCallout2.Name = "picCallout2"
        Me.picCallout2.Size = New System.Drawing.Size(216, 32)
        Me.picCallout2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCallout2.TabIndex = 180
        Me.picCallout2.TabStop = False
        Me.picCallout2.Visible = False
        '
        'picStand2
        '
        Me.picStand2.BackColor = System.Drawing.Color.Transparent
        Me.picStand2.InitialImage = Nothing
        Me.picStand2.Location = New System.Drawing.Point(552, 256)
        Me.picStand2.Name = "picStand2"
        Me.picStand2.Size = New System.Drawing.Size(32, 48)
        Me.picStand2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStand2.TabIndex = 88
        Me.picStand2.TabStop = False
        '
        'picStand
        '
        Me.picStand.BackColor = System.Drawing.Color.Transparent
        Me.picStand.InitialImage = Nothing
        Me.picStand.Location = New System.Drawing.Point(152, 248)
        Me.picStand.Name = "picStand"
        Me.picStand.Size = New System.Drawing.Size(56, 56)
        Me.picStand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStand.TabIndex = 87
        Me.picStand.TabStop = False
        '
        'skill21
        '
        Me.skill21.BackColor = System.Drawing.Color.Transparent
        Me.skill21.ErrorImage = Nothing
        Me.skill21.Image = CType(resources.GetObject("skill21.Image"), System.Drawing.Image)
        Me.skill21.InitialImage = Nothing
        Me.skill21.Location = New System.Drawing.Point(312, 168)
        Me.skill21.Name = "skill21"
        Me.skill21.Size = New System.Drawing.Size(20, 20)
        Me.skill21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill21.TabIndex = 290
        Me.skill21.TabStop = False
        Me.skill21.Visible = False
        '
        'skill20
        '
        Me.skill20.BackColor = System.Drawing.Color.Transparent
        Me.skill20.ErrorImage = Nothing
        Me.skill20.Image = CType(resources.GetObject("skill20.Image"), System.Drawing.Image)
        Me.skill20.InitialImage = Nothing
        Me.skill20.Location = New System.Drawing.Point(280, 168)
        Me.skill20.Name = "skill20"
        Me.skill20.Size = New System.Drawing.Size(20, 20)
        Me.skill20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill20.TabIndex = 289
        Me.skill20.TabStop = False
        Me.skill20.Visible = False
        '
        'skill19
        '
        Me.skill19.BackColor = System.Drawing.Color.Transparent
        Me.skill19.ErrorImage = Nothing
        Me.skill19.Image = CType(resources.GetObject("skill19.Image"), System.Drawing.Image)
        Me.skill19.InitialImage = Nothing
        Me.skill19.Location = New System.Drawing.Point(248, 168)
        Me.skill19.Name = "skill19"
        Me.skill19.Size = New System.Drawing.Size(20, 20)
        Me.skill19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill19.TabIndex = 288
        Me.skill19.TabStop = False
        Me.skill19.Visible = False
        '
        'skill18
        '
        Me.skill18.BackColor = System.Drawing.Color.Transparent
        Me.skill18.ErrorImage = Nothing
        Me.skill18.Image = CType(resources.GetObject("skill18.Image"), System.Drawing.Image)
        Me.skill18.InitialImage = Nothing
        Me.skill18.Location = New System.Drawing.Point(536, 168)
        Me.skill18.Name = "skill18"
        Me.skill18.Size = New System.Drawing.Size(20, 20)
        Me.skill18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill18.TabIndex = 287
        Me.skill18.TabStop = False
        Me.skill18.Visible = False
        '
        'skill17
        '
        Me.skill17.BackColor = System.Drawing.Color.Transparent
        Me.skill17.ErrorImage = Nothing
        Me.skill17.Image = CType(resources.GetObject("skill17.Image"), System.Drawing.Image)
        Me.skill17.InitialImage = Nothing
        Me.skill17.Location = New System.Drawing.Point(504, 168)
        Me.skill17.Name = "skill17"
        Me.skill17.Size = New System.Drawing.Size(20, 20)
        Me.skill17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill17.TabIndex = 286
        Me.skill17.TabStop = False
        Me.skill17.Visible = False
        '
        'skill16
        '
        Me.skill16.BackColor = System.Drawing.Color.Transparent
        Me.skill16.ErrorImage = Nothing
        Me.skill16.Image = CType(resources.GetObject("skill16.Image"), System.Drawing.Image)
        Me.skill16.InitialImage = Nothing
        Me.skill16.Location = New System.Drawing.Point(472, 168)
        Me.skill16.Name = "skill16"
        Me.skill16.Size = New System.Drawing.Size(20, 20)
        Me.skill16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill16.TabIndex = 285
        Me.skill16.TabStop = False
        Me.skill16.Visible = False
        '
        'skill15
        '
        Me.skill15.BackColor = System.Drawing.Color.Transparent
        Me.skill15.ErrorImage = Nothing
        Me.skill15.Image = CType(resources.GetObject("skill15.Image"), System.Drawing.Image)
        Me.skill15.InitialImage = Nothing
        Me.skill15.Location = New System.Drawing.Point(424, 168)
        Me.skill15.Name = "skill15"
        Me.skill15.Size = New System.Drawing.Size(20, 20)
        Me.skill15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill15.TabIndex = 284
        Me.skill15.TabStop = False
        Me.skill15.Visible = False
        '
        'skill14
        '
        Me.skill14.BackColor = System.Drawing.Color.Transparent
        Me.skill14.ErrorImage = Nothing
        Me.skill14.Image = CType(resources.GetObject("skill14.Image"), System.Drawing.Image)
        Me.skill14.InitialImage = Nothing
        Me.skill14.Location = New System.Drawing.Point(392, 168)
        Me.skill14.Name = "skill14"
        Me.skill14.Size = New System.Drawing.Size(20, 20)
        Me.skill14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill14.TabIndex = 283
        Me.skill14.TabStop = False
        Me.skill14.Visible = False
        '
        'skill13
        '
        Me.skill13.BackColor = System.Drawing.Color.Transparent
        Me.skill13.ErrorImage = Nothing
        Me.skill13.Image = CType(resources.GetObject("skill13.Image"), System.Drawing.Image)
        Me.skill13.InitialImage = Nothing
        Me.skill13.Location = New System.Drawing.Point(360, 168)
        Me.skill13.Name = "skill13"
        Me.skill13.Size = New System.Drawing.Size(20, 20)
        Me.skill13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill13.TabIndex = 282
        Me.skill13.TabStop = False
        Me.skill13.Visible = False
        '
        'skill12
        '
        Me.skill12.BackColor = System.Drawing.Color.Transparent
        Me.skill12.ErrorImage = Nothing
        Me.skill12.Image = CType(resources.GetObject("skill12.Image"), System.Drawing.Image)
        Me.skill12.InitialImage = Nothing
        Me.skill12.Location = New System.Drawing.Point(536, 136)
        Me.skill12.Name = "skill12"
        Me.skill12.Size = New System.Drawing.Size(20, 20)
        Me.skill12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill12.TabIndex = 281
        Me.skill12.TabStop = False
        Me.skill12.Visible = False
        '
        'skill11
        '
        Me.skill11.BackColor = System.Drawing.Color.Transparent
        Me.skill11.ErrorImage = Nothing
        Me.skill11.Image = CType(resources.GetObject("skill11.Image"), System.Drawing.Image)
        Me.skill11.InitialImage = Nothing
        Me.skill11.Location = New System.Drawing.Point(504, 136)
        Me.skill11.Name = "skill11"
        Me.skill11.Size = New System.Drawing.Size(20, 20)
        Me.skill11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill11.TabIndex = 280
        Me.skill11.TabStop = False
        Me.skill11.Visible = False
        '
        'skill10
        '
        Me.skill10.BackColor = System.Drawing.Color.Transparent
        Me.skill10.ErrorImage = Nothing
        Me.skill10.Image = CType(resources.GetObject("skill10.Image"), System.Drawing.Image)
        Me.skill10.InitialImage = Nothing
        Me.skill10.Location = New System.Drawing.Point(472, 136)
        Me.skill10.Name = "skill10"
        Me.skill10.Size = New System.Drawing.Size(20, 20)
        Me.skill10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill10.TabIndex = 279
        Me.skill10.TabStop = False
        Me.skill10.Visible = False
        '
        'skill9
        '
        Me.skill9.BackColor = System.Drawing.Color.Transparent
        Me.skill9.ErrorImage = Nothing
        Me.skill9.Image = CType(resources.GetObject("skill9.Image"), System.Drawing.Image)
        Me.skill9.InitialImage = Nothing
        Me.skill9.Location = New System.Drawing.Point(424, 136)
        Me.skill9.Name = "skill9"
        Me.skill9.Size = New System.Drawing.Size(20, 20)
        Me.skill9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill9.TabIndex = 278
        Me.skill9.TabStop = False
        Me.skill9.Visible = False
        '
        'skill8
        '
        Me.skill8.BackColor = System.Drawing.Color.Transparent
        Me.skill8.ErrorImage = Nothing
        Me.skill8.Image = CType(resources.GetObject("skill8.Image"), System.Drawing.Image)
        Me.skill8.InitialImage = Nothing
        Me.skill8.Location = New System.Drawing.Point(392, 136)
        Me.skill8.Name = "skill8"
        Me.skill8.Size = New System.Drawing.Size(20, 20)
        Me.skill8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill8.TabIndex = 277
        Me.skill8.TabStop = False
        Me.skill8.Visible = False
        '
        'skill7
        '
        Me.skill7.BackColor = System.Drawing.Color.Transparent
        Me.skill7.ErrorImage = Nothing
        Me.skill7.Image = CType(resources.GetObject("skill7.Image"), System.Drawing.Image)
        Me.skill7.InitialImage = Nothing
        Me.skill7.Location = New System.Drawing.Point(360, 136)
        Me.skill7.Name = "skill7"
        Me.skill7.Size = New System.Drawing.Size(20, 20)
        Me.skill7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill7.TabIndex = 276
        Me.skill7.TabStop = False
        Me.skill7.Visible = False
        '
        'skill6
        '
        Me.skill6.BackColor = System.Drawing.Color.Transparent
        Me.skill6.ErrorImage = Nothing
        Me.skill6.Image = CType(resources.GetObject("skill6.Image"), System.Drawing.Image)
        Me.skill6.InitialImage = Nothing
        Me.skill6.Location = New System.Drawing.Point(312, 128)
        Me.skill6.Name = "skill6"
        Me.skill6.Size = New System.Drawing.Size(20, 20)
        Me.skill6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill6.TabIndex = 275
        Me.skill6.TabStop = False
        Me.skill6.Visible = False
        '
        'skill5
        '
        Me.skill5.BackColor = System.Drawing.Color.Transparent
        Me.skill5.ErrorImage = Nothing
        Me.skill5.Image = CType(resources.GetObject("skill5.Image"), System.Drawing.Image)
        Me.skill5.InitialImage = Nothing
        Me.skill5.Location = New System.Drawing.Point(280, 128)
        Me.skill5.Name = "skill5"
        Me.skill5.Size = New System.Drawing.Size(20, 20)
        Me.skill5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill5.TabIndex = 274
        Me.skill5.TabStop = False
        Me.skill5.Visible = False
        '
        'skill4
        '
        Me.skill4.BackColor = System.Drawing.Color.Transparent
        Me.skill4.ErrorImage = Nothing
        Me.skill4.Image = CType(resources.GetObject("skill4.Image"), System.Drawing.Image)
        Me.skill4.InitialImage = Nothing
        Me.skill4.Location = New System.Drawing.Point(248, 128)
        Me.skill4.Name = "skill4"
        Me.skill4.Size = New System.Drawing.Size(20, 20)
        Me.skill4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill4.TabIndex = 273
        Me.skill4.TabStop = False
        Me.skill4.Visible = False
        '
        'skill3
        '
        Me.skill3.BackColor = System.Drawing.Color.Transparent
        Me.skill3.ErrorImage = Nothing
        Me.skill3.Image = CType(resources.GetObject("skill3.Image"), System.Drawing.Image)
        Me.skill3.InitialImage = Nothing
        Me.skill3.Location = New System.Drawing.Point(312, 160)
        Me.skill3.Name = "skill3"
        Me.skill3.Size = New System.Drawing.Size(20, 20)
        Me.skill3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill3.TabIndex = 268
        Me.skill3.TabStop = False
        Me.skill3.Visible = False
        '
        'skill2
        '
        Me.skill2.BackColor = System.Drawing.Color.Transparent
        Me.skill2.ErrorImage = Nothing
        Me.skill2.Image = CType(resources.GetObject("skill2.Image"), System.Drawing.Image)
        Me.skill2.InitialImage = Nothing
        Me.skill2.Location = New System.Drawing.Point(280, 160)
        Me.skill2.Name = "skill2"
        Me.skill2.Size = New System.Drawing.Size(20, 20)
        Me.skill2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill2.TabIndex = 267
        Me.skill2.TabStop = False
        Me.skill2.Visible = False
        '
        'skill1
        '
        Me.skill1.BackColor = System.Drawing.Color.Transparent
        Me.skill1.ErrorImage = Nothing
        Me.skill1.Image = CType(resources.GetObject("skill1.Image"), System.Drawing.Image)
        Me.skill1.InitialImage = Nothing
        Me.skill1.Location = New System.Drawing.Point(248, 160)
        Me.skill1.Name = "skill1"
        Me.skill1.Size = New System.Drawing.Size(20, 20)
        Me.skill1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill1.TabIndex = 266
        Me.skill1.TabStop = False
        Me.skill1.Visible = False
        '
        'picEnemy26
        '
        Me.picEnemy26.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy26.ErrorImage = Nothing
        Me.picEnemy26.Image = CType(resources.GetObject("picEnemy26.Image"), System.Drawing.Image)
        Me.picEnemy26.InitialImage = Nothing
        Me.picEnemy26.Location = New System.Drawing.Point(634, 576)
        Me.picEnemy26.Name = "picEnemy26"
        Me.picEnemy26.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy26.TabIndex = 229
        Me.picEnemy26.TabStop = False
        Me.picEnemy26.Visible = False
        '
        'picEnemy25
        '
        Me.picEnemy25.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy25.ErrorImage = Nothing
        Me.picEnemy25.Image = CType(resources.GetObject("picEnemy25.Image"), System.Drawing.Image)
        Me.picEnemy25.InitialImage = Nothing
        Me.picEnemy25.Location = New System.Drawing.Point(610, 576)
        Me.picEnemy25.Name = "picEnemy25"
        Me.picEnemy25.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy25.TabIndex = 228
        Me.picEnemy25.TabStop = False
        Me.picEnemy25.Visible = False
        '
        'picEnemy24
        '
        Me.picEnemy24.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy24.ErrorImage = Nothing
        Me.picEnemy24.Image = CType(resources.GetObject("picEnemy24.Image"), System.Drawing.Image)
        Me.picEnemy24.InitialImage = Nothing
        Me.picEnemy24.Location = New System.Drawing.Point(586, 576)
        Me.picEnemy24.Name = "picEnemy24"
        Me.picEnemy24.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy24.TabIndex = 227
        Me.picEnemy24.TabStop = False
        Me.picEnemy24.Visible = False
        '
        'picEnemy23
        '
        Me.picEnemy23.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy23.ErrorImage = Nothing
        Me.picEnemy23.Image = CType(resources.GetObject("picEnemy23.Image"), System.Drawing.Image)
        Me.picEnemy23.InitialImage = Nothing
        Me.picEnemy23.Location = New System.Drawing.Point(562, 576)
        Me.picEnemy23.Name = "picEnemy23"
        Me.picEnemy23.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy23.TabIndex = 226
        Me.picEnemy23.TabStop = False
        Me.picEnemy23.Visible = False
        '
        'picEnemy22
        '
        Me.picEnemy22.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy22.ErrorImage = Nothing
        Me.picEnemy22.Image = CType(resources.GetObject("picEnemy22.Image"), System.Drawing.Image)
        Me.picEnemy22.InitialImage = Nothing
        Me.picEnemy22.Location = New System.Drawing.Point(538, 576)
        Me.picEnemy22.Name = "picEnemy22"
        Me.picEnemy22.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy22.TabIndex = 225
        Me.picEnemy22.TabStop = False
        Me.picEnemy22.Visible = False
        '
        'picEnemy21
        '
        Me.picEnemy21.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy21.ErrorImage = Nothing
        Me.picEnemy21.Image = CType(resources.GetObject("picEnemy21.Image"), System.Drawing.Image)
        Me.picEnemy21.InitialImage = Nothing
        Me.picEnemy21.Location = New System.Drawing.Point(514, 576)
        Me.picEnemy21.Name = "picEnemy21"
        Me.picEnemy21.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy21.TabIndex = 224
        Me.picEnemy21.TabStop = False
        Me.picEnemy21.Visible = False
        '
        'picEnemy20
        '
        Me.picEnemy20.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy20.ErrorImage = Nothing
        Me.picEnemy20.Image = CType(resources.GetObject("picEnemy20.Image"), System.Drawing.Image)
        Me.picEnemy20.InitialImage = Nothing
        Me.picEnemy20.Location = New System.Drawing.Point(490, 576)
        Me.picEnemy20.Name = "picEnemy20"
        Me.picEnemy20.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy20.TabIndex = 223
        Me.picEnemy20.TabStop = False
        Me.picEnemy20.Visible = False
        '
        'picEnemy19
        '
        Me.picEnemy19.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy19.ErrorImage = Nothing
        Me.picEnemy19.Image = CType(resources.GetObject("picEnemy19.Image"), System.Drawing.Image)
        Me.picEnemy19.InitialImage = Nothing
        Me.picEnemy19.Location = New System.Drawing.Point(466, 576)
        Me.picEnemy19.Name = "picEnemy19"
        Me.picEnemy19.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy19.TabIndex = 222
        Me.picEnemy19.TabStop = False
        Me.picEnemy19.Visible = False
        '
        'picEnemy17
        '
        Me.picEnemy17.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy17.ErrorImage = Nothing
        Me.picEnemy17.Image = CType(resources.GetObject("picEnemy17.Image"), System.Drawing.Image)
        Me.picEnemy17.InitialImage = Nothing
        Me.picEnemy17.Location = New System.Drawing.Point(416, 576)
        Me.picEnemy17.Name = "picEnemy17"
        Me.picEnemy17.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy17.TabIndex = 221
        Me.picEnemy17.TabStop = False
        Me.picEnemy17.Visible = False
        '
        'picEnemy16
        '
        Me.picEnemy16.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy16.ErrorImage = Nothing
        Me.picEnemy16.Image = CType(resources.GetObject("picEnemy16.Image"), System.Drawing.Image)
        Me.picEnemy16.InitialImage = Nothing
        Me.picEnemy16.Location = New System.Drawing.Point(392, 576)
        Me.picEnemy16.Name = "picEnemy16"
        Me.picEnemy16.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy16.TabIndex = 220
        Me.picEnemy16.TabStop = False
        Me.picEnemy16.Visible = False
        '
        'picEnemy15
        '
        Me.picEnemy15.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy15.ErrorImage = Nothing
        Me.picEnemy15.Image = CType(resources.GetObject("picEnemy15.Image"), System.Drawing.Image)
        Me.picEnemy15.InitialImage = Nothing
        Me.picEnemy15.Location = New System.Drawing.Point(368, 576)
        Me.picEnemy15.Name = "picEnemy15"
        Me.picEnemy15.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy15.TabIndex = 219
        Me.picEnemy15.TabStop = False
        Me.picEnemy15.Visible = False
        '
        'picEnemy14
        '
        Me.picEnemy14.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy14.ErrorImage = Nothing
        Me.picEnemy14.Image = CType(resources.GetObject("picEnemy14.Image"), System.Drawing.Image)
        Me.picEnemy14.InitialImage = Nothing
        Me.picEnemy14.Location = New System.Drawing.Point(342, 576)
        Me.picEnemy14.Name = "picEnemy14"
        Me.picEnemy14.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy14.TabIndex = 218
        Me.picEnemy14.TabStop = False
        Me.picEnemy14.Visible = False
        '
        'picEnemy13
        '
        Me.picEnemy13.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy13.ErrorImage = Nothing
        Me.picEnemy13.Image = CType(resources.GetObject("picEnemy13.Image"), System.Drawing.Image)
        Me.picEnemy13.InitialImage = Nothing
        Me.picEnemy13.Location = New System.Drawing.Point(320, 576)
        Me.picEnemy13.Name = "picEnemy13"
        Me.picEnemy13.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy13.TabIndex = 217
        Me.picEnemy13.TabStop = False
        Me.picEnemy13.Visible = False
        '
        'picEnemy12
        '
        Me.picEnemy12.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy12.ErrorImage = Nothing
        Me.picEnemy12.Image = CType(resources.GetObject("picEnemy12.Image"), System.Drawing.Image)
        Me.picEnemy12.InitialImage = Nothing
        Me.picEnemy12.Location = New System.Drawing.Point(296, 576)
        Me.picEnemy12.Name = "picEnemy12"
        Me.picEnemy12.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy12.TabIndex = 216
        Me.picEnemy12.TabStop = False
        Me.picEnemy12.Visible = False
        '
        'picEnemy11
        '
        Me.picEnemy11.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy11.ErrorImage = Nothing
        Me.picEnemy11.Image = CType(resources.GetObject("picEnemy11.Image"), System.Drawing.Image)
        Me.picEnemy11.InitialImage = Nothing
        Me.picEnemy11.Location = New System.Drawing.Point(272, 576)
        Me.picEnemy11.Name = "picEnemy11"
        Me.picEnemy11.Size = New System.Drawing.Size(18, 20)
        Me.picEnemy11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy11.TabIndex = 215
        Me.picEnemy11.TabStop = False
        Me.picEnemy11.Visible = False
        '
        'picEnemy10
        '
        Me.picEnemy10.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy10.ErrorImage = Nothing
        Me.picEnemy10.Image = CType(resources.GetObject("picEnemy10.Image"), System.Drawing.Image)
        Me.picEnemy10.InitialImage = Nothing
        Me.picEnemy10.Location = New System.Drawing.Point(248, 576)
        Me.picEnemy10.Name = "picEnemy10"
        Me.picEnemy10.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy10.TabIndex = 214
        Me.picEnemy10.TabStop = False
        Me.picEnemy10.Visible = False
        '
        'picEnemy9
        '
        Me.picEnemy9.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy9.ErrorImage = Nothing
        Me.picEnemy9.Image = CType(resources.GetObject("picEnemy9.Image"), System.Drawing.Image)
        Me.picEnemy9.InitialImage = Nothing
        Me.picEnemy9.Location = New System.Drawing.Point(224, 576)
        Me.picEnemy9.Name = "picEnemy9"
        Me.picEnemy9.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy9.TabIndex = 213
        Me.picEnemy9.TabStop = False
        Me.picEnemy9.Visible = False
        '
        'picEnemy8
        '
        Me.picEnemy8.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy8.ErrorImage = Nothing
        Me.picEnemy8.Image = CType(resources.GetObject("picEnemy8.Image"), System.Drawing.Image)
        Me.picEnemy8.InitialImage = Nothing
        Me.picEnemy8.Location = New System.Drawing.Point(200, 576)
        Me.picEnemy8.Name = "picEnemy8"
        Me.picEnemy8.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy8.TabIndex = 212
        Me.picEnemy8.TabStop = False
        Me.picEnemy8.Visible = False
        '
        'picEnemy7
        '
        Me.picEnemy7.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy7.ErrorImage = Nothing
        Me.picEnemy7.Image = CType(resources.GetObject("picEnemy7.Image"), System.Drawing.Image)
        Me.picEnemy7.InitialImage = Nothing
        Me.picEnemy7.Location = New System.Drawing.Point(176, 576)
        Me.picEnemy7.Name = "picEnemy7"
        Me.picEnemy7.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy7.TabIndex = 211
        Me.picEnemy7.TabStop = False
        Me.picEnemy7.Visible = False
        '
        'picEnemy6
        '
        Me.picEnemy6.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy6.ErrorImage = Nothing
        Me.picEnemy6.Image = CType(resources.GetObject("picEnemy6.Image"), System.Drawing.Image)
        Me.picEnemy6.InitialImage = Nothing
        Me.picEnemy6.Location = New System.Drawing.Point(152, 576)
        Me.picEnemy6.Name = "picEnemy6"
        Me.picEnemy6.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy6.TabIndex = 210
        Me.picEnemy6.TabStop = False
        Me.picEnemy6.Visible = False
        '
        'picEnemy5
        '
        Me.picEnemy5.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy5.ErrorImage = Nothing
        Me.picEnemy5.Image = CType(resources.GetObject("picEnemy5.Image"), System.Drawing.Image)
        Me.picEnemy5.InitialImage = Nothing
        Me.picEnemy5.Location = New System.Drawing.Point(128, 576)
        Me.picEnemy5.Name = "picEnemy5"
        Me.picEnemy5.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy5.TabIndex = 209
        Me.picEnemy5.TabStop = False
        Me.picEnemy5.Visible = False
        '
        'picEnemy4
        '
        Me.picEnemy4.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy4.ErrorImage = Nothing
        Me.picEnemy4.Image = CType(resources.GetObject("picEnemy4.Image"), System.Drawing.Image)
        Me.picEnemy4.InitialImage = Nothing
        Me.picEnemy4.Location = New System.Drawing.Point(104, 576)
        Me.picEnemy4.Name = "picEnemy4"
        Me.picEnemy4.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy4.TabIndex = 208
        Me.picEnemy4.TabStop = False
        Me.picEnemy4.Visible = False
        '
        'picEnemy3
        '
        Me.picEnemy3.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy3.ErrorImage = Nothing
        Me.picEnemy3.Image = CType(resources.GetObject("picEnemy3.Image"), System.Drawing.Image)
        Me.picEnemy3.InitialImage = Nothing
        Me.picEnemy3.Location = New System.Drawing.Point(80, 576)
        Me.picEnemy3.Name = "picEnemy3"
        Me.picEnemy3.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy3.TabIndex = 207
        Me.picEnemy3.TabStop = False
        Me.picEnemy3.Visible = False
        '
        'picEnemy2
        '
        Me.picEnemy2.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy2.ErrorImage = Nothing
        Me.picEnemy2.Image = CType(resources.GetObject("picEnemy2.Image"), System.Drawing.Image)
        Me.picEnemy2.InitialImage = Nothing
        Me.picEnemy2.Location = New System.Drawing.Point(56, 576)
        Me.picEnemy2.Name = "picEnemy2"
        Me.picEnemy2.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy2.TabIndex = 206
        Me.picEnemy2.TabStop = False
        Me.picEnemy2.Visible = False
        '
        'picEnemy1
        '
        Me.picEnemy1.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy1.ErrorImage = Nothing
        Me.picEnemy1.Image = CType(resources.GetObject("picEnemy1.Image"), System.Drawing.Image)
        Me.picEnemy1.InitialImage = Nothing
        Me.picEnemy1.Location = New System.Drawing.Point(32, 576)
        Me.picEnemy1.Name = "picEnemy1"
        Me.picEnemy1.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy1.TabIndex = 205
        Me.picEnemy1.TabStop = False
        Me.picEnemy1.Visible = False
        '
        'imgHero
        '
        Me.imgHero.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imgHero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgHero.ErrorImage = Nothing
        Me.imgHero.InitialImage = Nothing
        Me.imgHero.Location = New System.Drawing.Point(24, 16)
        Me.imgHero.Name = "imgHero"
        Me.imgHero.Size = New System.Drawing.Size(56, 56)
        Me.imgHero.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgHero.TabIndex = 9
        Me.imgHero.TabStop = False
        '
        'picArmor1
        '
        Me.picArmor1.Image = CType(resources.GetObject("picArmor1.Image"), System.Drawing.Image)
        Me.picArmor1.InitialImage = Nothing
        Me.picArmor1.Location = New System.Drawing.Point(192, 88)
        Me.picArmor1.Name = "picArmor1"
        Me.picArmor1.Size = New System.Drawing.Size(20, 16)
        Me.picArmor1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArmor1.TabIndex = 13
        Me.picArmor1.TabStop = False
        '
        'picWeapon1
        '
        Me.picWeapon1.BackColor = System.Drawing.Color.Black
        Me.picWeapon1.Image = CType(resources.GetObject("picWeapon1.Image"), System.Drawing.Image)
        Me.picWeapon1.Location = New System.Drawing.Point(96, 88)
        Me.picWeapon1.Name = "picWeapon1"
        Me.picWeapon1.Size = New System.Drawing.Size(20, 16)
        Me.picWeapon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWeapon1.TabIndex = 14
        Me.picWeapon1.TabStop = False
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.White
        Me.lblName.Location = New System.Drawing.Point(24, 80)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(56, 16)
        Me.lblName.TabIndex = 16
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(304, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 16)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Health"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(304, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Skill"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(304, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Behavior"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(304, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 16)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Speed"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.White
        Me.lbl1.Location = New System.Drawing.Point(16, 552)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(100, 24)
        Me.lbl1.TabIndex = 22
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.White
        Me.lbl2.Location = New System.Drawing.Point(168, 552)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(112, 24)
        Me.lbl2.TabIndex = 24
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.Transparent
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.White
        Me.lbl3.Location = New System.Drawing.Point(328, 552)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(112, 24)
        Me.lbl3.TabIndex = 26
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.Transparent
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.White
        Me.lbl4.Location = New System.Drawing.Point(488, 552)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(112, 24)
        Me.lbl4.TabIndex = 28
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName2
        '
        Me.lblName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName2.ForeColor = System.Drawing.Color.White
        Me.lblName2.Location = New System.Drawing.Point(720, 80)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(56, 16)
        Me.lblName2.TabIndex = 40
        Me.lblName2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picWeapon2
        '
        Me.picWeapon2.Location = New System.Drawing.Point(536, 88)
        Me.picWeapon2.Name = "picWeapon2"
        Me.picWeapon2.Size = New System.Drawing.Size(20, 16)
        Me.picWeapon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWeapon2.TabIndex = 38
        Me.picWeapon2.TabStop = False
        '
        'picArmor2
        '
        Me.picArmor2.Location = New System.Drawing.Point(632, 88)
        Me.picArmor2.Name = "picArmor2"
        Me.picArmor2.Size = New System.Drawing.Size(20, 16)
        Me.picArmor2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArmor2.TabIndex = 37
        Me.picArmor2.TabStop = False
        '
        'imgHero2
        '
        Me.imgHero2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgHero2.Location = New System.Drawing.Point(720, 16)
        Me.imgHero2.Name = "imgHero2"
        Me.imgHero2.Size = New System.Drawing.Size(56, 56)
        Me.imgHero2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgHero2.TabIndex = 33
        Me.imgHero2.TabStop = False
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.Transparent
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.White
        Me.lbl5.Location = New System.Drawing.Point(648, 552)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(104, 24)
        Me.lbl5.TabIndex = 96
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic5
        '
        Me.pic5.Location = New System.Drawing.Point(760, 552)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(20, 20)
        Me.pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic5.TabIndex = 95
        Me.pic5.TabStop = False
        '
        'pic3
        '
        Me.pic3.Location = New System.Drawing.Point(448, 552)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(20, 20)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3.TabIndex = 91
        Me.pic3.TabStop = False
        '
        'pic2
        '
        Me.pic2.Location = New System.Drawing.Point(288, 552)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(20, 20)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 89
        Me.pic2.TabStop = False
        '
        'pic4
        '
        Me.pic4.Location = New System.Drawing.Point(608, 552)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(20, 20)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4.TabIndex = 103
        Me.pic4.TabStop = False
        '
        'pic1
        '
        Me.pic1.Location = New System.Drawing.Point(128, 552)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(20, 20)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1.TabIndex = 109
        Me.pic1.TabStop = False
        '
        'lblWeapon1
        '
        Me.lblWeapon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapon1.ForeColor = System.Drawing.Color.White
        Me.lblWeapon1.Location = New System.Drawing.Point(120, 88)
        Me.lblWeapon1.Name = "lblWeapon1"
        Me.lblWeapon1.Size = New System.Drawing.Size(64, 16)
        Me.lblWeapon1.TabIndex = 111
        Me.lblWeapon1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblArmor1
        '
        Me.lblArmor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmor1.ForeColor = System.Drawing.Color.White
        Me.lblArmor1.Location = New System.Drawing.Point(216, 88)
        Me.lblArmor1.Name = "lblArmor1"
        Me.lblArmor1.Size = New System.Drawing.Size(40, 16)
        Me.lblArmor1.TabIndex = 112
        Me.lblArmor1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWeapon2
        '
        Me.lblWeapon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapon2.ForeColor = System.Drawing.Color.White
        Me.lblWeapon2.Location = New System.Drawing.Point(560, 88)
        Me.lblWeapon2.Name = "lblWeapon2"
        Me.lblWeapon2.Size = New System.Drawing.Size(64, 16)
        Me.lblWeapon2.TabIndex = 113
        Me.lblWeapon2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblArmor2
        '
        Me.lblArmor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArmor2.ForeColor = System.Drawing.Color.White
        Me.lblArmor2.Location = New System.Drawing.Point(656, 88)
        Me.lblArmor2.Name = "lblArmor2"
        Me.lblArmor2.Size = New System.Drawing.Size(40, 16)
        Me.lblArmor2.TabIndex = 114
        Me.lblArmor2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtText
        '
        Me.txtText.BackColor = System.Drawing.Color.Black
        Me.txtText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtText.CausesValidation = False
        Me.txtText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtText.Enabled = False
        Me.txtText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtText.ForeColor = System.Drawing.Color.Orange
        Me.txtText.Location = New System.Drawing.Point(144, 144)
        Me.txtText.Multiline = True
        Me.txtText.Name = "txtText"
        Me.txtText.ReadOnly = True
        Me.txtText.Size = New System.Drawing.Size(480, 40)
        Me.txtText.TabIndex = 168
        Me.txtText.TabStop = False
        Me.txtText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHealth1
        '
        Me.lblHealth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealth1.ForeColor = System.Drawing.Color.White
        Me.lblHealth1.Location = New System.Drawing.Point(264, 16)
        Me.lblHealth1.Name = "lblHealth1"
        Me.lblHealth1.Size = New System.Drawing.Size(32, 16)
        Me.lblHealth1.TabIndex = 169
        Me.lblHealth1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSkill1
        '
        Me.lblSkill1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkill1.ForeColor = System.Drawing.Color.White
        Me.lblSkill1.Location = New System.Drawing.Point(264, 32)
        Me.lblSkill1.Name = "lblSkill1"
        Me.lblSkill1.Size = New System.Drawing.Size(32, 16)
        Me.lblSkill1.TabIndex = 170
        Me.lblSkill1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBehavior1
        '
        Me.lblBehavior1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBehavior1.ForeColor = System.Drawing.Color.White
        Me.lblBehavior1.Location = New System.Drawing.Point(264, 48)
        Me.lblBehavior1.Name = "lblBehavior1"
        Me.lblBehavior1.Size = New System.Drawing.Size(32, 16)
        Me.lblBehavior1.TabIndex = 171
        Me.lblBehavior1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSpeed1
        '
        Me.lblSpeed1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed1.ForeColor = System.Drawing.Color.White
        Me.lblSpeed1.Location = New System.Drawing.Point(264, 64)
        Me.lblSpeed1.Name = "lblSpeed1"
        Me.lblSpeed1.Size = New System.Drawing.Size(76, 16)
        Me.lblSpeed1.TabIndex = 172
        Me.lblSpeed1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSpeed2
        '
        Me.lblSpeed2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed2.ForeColor = System.Drawing.Color.White
        Me.lblSpeed2.Location = New System.Drawing.Point(456, 64)
        Me.lblSpeed2.Name = "lblSpeed2"
        Me.lblSpeed2.Size = New System.Drawing.Size(72, 16)
        Me.lblSpeed2.TabIndex = 176
        Me.lblSpeed2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBehavior2
        '
        Me.lblBehavior2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBehavior2.ForeColor = System.Drawing.Color.White
        Me.lblBehavior2.Location = New System.Drawing.Point(496, 48)
        Me.lblBehavior2.Name = "lblBehavior2"
        Me.lblBehavior2.Size = New System.Drawing.Size(32, 16)
        Me.lblBehavior2.TabIndex = 175
        Me.lblBehavior2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSkill2
        '
        Me.lblSkill2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkill2.ForeColor = System.Drawing.Color.White
        Me.lblSkill2.Location = New System.Drawing.Point(496, 32)
        Me.lblSkill2.Name = "lblSkill2"
        Me.lblSkill2.Size = New System.Drawing.Size(32, 16)
        Me.lblSkill2.TabIndex = 174
        Me.lblSkill2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHealth2
        '
        Me.lblHealth2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealth2.ForeColor = System.Drawing.Color.White
        Me.lblHealth2.Location = New System.Drawing.Point(496, 16)
        Me.lblHealth2.Name = "lblHealth2"
        Me.lblHealth2.Size = New System.Drawing.Size(32, 16)
        Me.lblHealth2.TabIndex = 173
        Me.lblHealth2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatus2
        '
        Me.lblStatus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus2.ForeColor = System.Drawing.Color.White
        Me.lblStatus2.Location = New System.Drawing.Point(496, 112)
        Me.lblStatus2.Name = "lblStatus2"
        Me.lblStatus2.Size = New System.Drawing.Size(280, 16)
        Me.lblStatus2.TabIndex = 178
        Me.lblStatus2.Text = " "
        Me.lblStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrHeroDead
        '
        Me.tmrHeroDead.Interval = 5000
        '
        'tmrEnemyDead
        '
        Me.tmrEnemyDead.Interval = 5000
        '
        'tmrTaunt
        '
        Me.tmrTaunt.Enabled = True
        Me.tmrTaunt.Interval = 5000
        '
        'tmrTaunt2
        '
        Me.tmrTaunt2.Enabled = True
        Me.tmrTaunt2.Interval = 5000
        '
        'tmrTauntClean
        '
        Me.tmrTauntClean.Interval = 5000
        '
        'tmrTauntClean2
        '
        Me.tmrTauntClean2.Interval = 5000
        '
        'lblAutoBattle
        '
        Me.lblAutoBattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAutoBattle.ForeColor = System.Drawing.Color.IndianRed
        Me.lblAutoBattle.Location = New System.Drawing.Point(304, 88)
        Me.lblAutoBattle.Name = "lblAutoBattle"
        Me.lblAutoBattle.Size = New System.Drawing.Size(184, 16)
        Me.lblAutoBattle.TabIndex = 187
        Me.lblAutoBattle.Text = "( Auto Attack ON )"
        Me.lblAutoBattle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAutoBattle.Visible = False
        '
        'tmrDamage1
        '
        Me.tmrDamage1.Interval = 150
        '
        'tmrDamage2
        '
        Me.tmrDamage2.Interval = 150
        '
        'tmrChickenWalk1
        '
        Me.tmrChickenWalk1.Enabled = True
        Me.tmrChickenWalk1.Interval = 180
        '
        'tmrChickenWalk2
        '
        Me.tmrChickenWalk2.Enabled = True
        Me.tmrChickenWalk2.Interval = 180
        '
        'tmrAni1
        '
        Me.tmrAni1.Interval = 250
        '
        'tmrAni2
        '
        Me.tmrAni2.Interval = 250
        '
        'tmrSpecialAbility
        '
        Me.tmrSpecialAbility.Enabled = True
        Me.tmrSpecialAbility.Interval = 1000
        '
        'tmrKeepAlive
        '
        Me.tmrKeepAlive.Interval = 1000
        '
        'skill24
        '
        Me.skill24.BackColor = System.Drawing.Color.Transparent
        Me.skill24.ErrorImage = Nothing
        Me.skill24.Image = CType(resources.GetObject("skill24.Image"), System.Drawing.Image)
        Me.skill24.InitialImage = Nothing
        Me.skill24.Location = New System.Drawing.Point(312, 144)
        Me.skill24.Name = "skill24"
        Me.skill24.Size = New System.Drawing.Size(20, 20)
        Me.skill24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill24.TabIndex = 293
        Me.skill24.TabStop = False
        Me.skill24.Visible = False
        '
        'skill23
        '
        Me.skill23.BackColor = System.Drawing.Color.Transparent
        Me.skill23.ErrorImage = Nothing
        Me.skill23.Image = CType(resources.GetObject("skill23.Image"), System.Drawing.Image)
        Me.skill23.InitialImage = Nothing
        Me.skill23.Location = New System.Drawing.Point(280, 144)
        Me.skill23.Name = "skill23"
        Me.skill23.Size = New System.Drawing.Size(20, 20)
        Me.skill23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill23.TabIndex = 292
        Me.skill23.TabStop = False
        Me.skill23.Visible = False
        '
        'skill22
        '
        Me.skill22.BackColor = System.Drawing.Color.Transparent
        Me.skill22.ErrorImage = Nothing
        Me.skill22.Image = CType(resources.GetObject("skill22.Image"), System.Drawing.Image)
        Me.skill22.InitialImage = Nothing
        Me.skill22.Location = New System.Drawing.Point(248, 144)
        Me.skill22.Name = "skill22"
        Me.skill22.Size = New System.Drawing.Size(20, 20)
        Me.skill22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.skill22.TabIndex = 291
        Me.skill22.TabStop = False
        Me.skill22.Visible = False
        '
        'barHealthYou
        '
        Me.barHealthYou.ForeColor = System.Drawing.Color.Red
        Me.barHealthYou.Location = New System.Drawing.Point(536, 16)
        Me.barHealthYou.Name = "barHealthYou"
        Me.barHealthYou.Size = New System.Drawing.Size(164, 10)
        Me.barHealthYou.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barHealthYou.TabIndex = 294
        '
        'barSkillYou
        '
        Me.barSkillYou.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.barSkillYou.Location = New System.Drawing.Point(536, 32)
        Me.barSkillYou.Name = "barSkillYou"
        Me.barSkillYou.Size = New System.Drawing.Size(164, 10)
        Me.barSkillYou.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barSkillYou.TabIndex = 295
        '
        'barSkillMe
        '
        Me.barSkillMe.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.barSkillMe.Location = New System.Drawing.Point(92, 32)
        Me.barSkillMe.Name = "barSkillMe"
        Me.barSkillMe.Size = New System.Drawing.Size(164, 10)
        Me.barSkillMe.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barSkillMe.TabIndex = 298
        '
        'barHealthMe
        '
        Me.barHealthMe.ForeColor = System.Drawing.Color.Red
        Me.barHealthMe.Location = New System.Drawing.Point(92, 16)
        Me.barHealthMe.Name = "barHealthMe"
        Me.barHealthMe.Size = New System.Drawing.Size(164, 10)
        Me.barHealthMe.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barHealthMe.TabIndex = 297
        '
        'barSpeedMe
        '
        Me.barSpeedMe.ForeColor = System.Drawing.Color.Orange
        Me.barSpeedMe.Location = New System.Drawing.Point(92, 64)
        Me.barSpeedMe.Maximum = 20
        Me.barSpeedMe.Name = "barSpeedMe"
        Me.barSpeedMe.Size = New System.Drawing.Size(164, 10)
        Me.barSpeedMe.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barSpeedMe.TabIndex = 301
        '
        'barSpeedYou
        '
        Me.barSpeedYou.ForeColor = System.Drawing.Color.Orange
        Me.barSpeedYou.Location = New System.Drawing.Point(536, 64)
        Me.barSpeedYou.Maximum = 20
        Me.barSpeedYou.Name = "barSpeedYou"
        Me.barSpeedYou.Size = New System.Drawing.Size(164, 10)
        Me.barSpeedYou.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barSpeedYou.TabIndex = 300
        '
        'barBehaviorME
        '
        Me.barBehaviorME.ForeColor = System.Drawing.Color.Lime
        Me.barBehaviorME.Location = New System.Drawing.Point(92, 48)
        Me.barBehaviorME.Name = "barBehaviorME"
        Me.barBehaviorME.Size = New System.Drawing.Size(164, 10)
        Me.barBehaviorME.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barBehaviorME.TabIndex = 303
        '
        'barBehaviorYOU
        '
        Me.barBehaviorYOU.ForeColor = System.Drawing.Color.Lime
        Me.barBehaviorYOU.Location = New System.Drawing.Point(536, 48)
        Me.barBehaviorYOU.Name = "barBehaviorYOU"
        Me.barBehaviorYOU.Size = New System.Drawing.Size(164, 10)
        Me.barBehaviorYOU.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barBehaviorYOU.TabIndex = 302
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(24, 112)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(160, 16)
        Me.lblStatus.TabIndex = 177
        Me.lblStatus.Text = " "
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPower1
        '
        Me.lblPower1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPower1.ForeColor = System.Drawing.Color.White
        Me.lblPower1.Location = New System.Drawing.Point(22, 160)
        Me.lblPower1.Name = "lblPower1"
        Me.lblPower1.Size = New System.Drawing.Size(114, 20)
        Me.lblPower1.TabIndex = 305
        Me.lblPower1.Text = "Power"
        Me.lblPower1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDefense1
        '
        Me.lblDefense1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefense1.ForeColor = System.Drawing.Color.White
        Me.lblDefense1.Location = New System.Drawing.Point(137, 160)
        Me.lblDefense1.Name = "lblDefense1"
        Me.lblDefense1.Size = New System.Drawing.Size(116, 20)
        Me.lblDefense1.TabIndex = 306
        Me.lblDefense1.Text = "Defense"
        Me.lblDefense1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHit1
        '
        Me.lblHit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHit1.ForeColor = System.Drawing.Color.White
        Me.lblHit1.Location = New System.Drawing.Point(137, 177)
        Me.lblHit1.Name = "lblHit1"
        Me.lblHit1.Size = New System.Drawing.Size(119, 20)
        Me.lblHit1.TabIndex = 307
        Me.lblHit1.Text = "Hit %"
        Me.lblHit1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPower2
        '
        Me.lblPower2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPower2.ForeColor = System.Drawing.Color.White
        Me.lblPower2.Location = New System.Drawing.Point(562, 160)
        Me.lblPower2.Name = "lblPower2"
        Me.lblPower2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPower2.Size = New System.Drawing.Size(97, 20)
        Me.lblPower2.TabIndex = 305
        Me.lblPower2.Text = "Power: 80"
        Me.lblPower2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDefense2
        '
        Me.lblDefense2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefense2.ForeColor = System.Drawing.Color.White
        Me.lblDefense2.Location = New System.Drawing.Point(680, 160)
        Me.lblDefense2.Name = "lblDefense2"
        Me.lblDefense2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDefense2.Size = New System.Drawing.Size(89, 24)
        Me.lblDefense2.TabIndex = 306
        Me.lblDefense2.Text = "Defense"
        Me.lblDefense2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHit2
        '
        Me.lblHit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHit2.ForeColor = System.Drawing.Color.White
        Me.lblHit2.Location = New System.Drawing.Point(698, 177)
        Me.lblHit2.Name = "lblHit2"
        Me.lblHit2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHit2.Size = New System.Drawing.Size(71, 20)
        Me.lblHit2.TabIndex = 307
        Me.lblHit2.Text = "Hit %"
        Me.lblHit2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRank
        '
        Me.lblRank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRank.ForeColor = System.Drawing.Color.White
        Me.lblRank.Location = New System.Drawing.Point(22, 177)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(92, 20)
        Me.lblRank.TabIndex = 308
        Me.lblRank.Text = "Rank"
        Me.lblRank.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRank2
        '
        Me.lblRank2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRank2.ForeColor = System.Drawing.Color.White
        Me.lblRank2.Location = New System.Drawing.Point(569, 177)
        Me.lblRank2.Name = "lblRank2"
        Me.lblRank2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRank2.Size = New System.Drawing.Size(92, 20)
        Me.lblRank2.TabIndex = 308
        Me.lblRank2.Text = "Rank"
        Me.lblRank2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picStats1
        '
        Me.picStats1.BackColor = System.Drawing.Color.Transparent
        Me.picStats1.Image = CType(resources.GetObject("picStats1.Image"), System.Drawing.Image)
        Me.picStats1.InitialImage = Nothing
        Me.picStats1.Location = New System.Drawing.Point(20, 144)
        Me.picStats1.Name = "picStats1"
        Me.picStats1.Size = New System.Drawing.Size(20, 20)
        Me.picStats1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStats1.TabIndex = 309
        Me.picStats1.TabStop = False
        '
        'picStats2
        '
        Me.picStats2.BackColor = System.Drawing.Color.Transparent
        Me.picStats2.Image = CType(resources.GetObject("picStats2.Image"), System.Drawing.Image)
        Me.picStats2.InitialImage = Nothing
        Me.picStats2.Location = New System.Drawing.Point(747, 144)
        Me.picStats2.Name = "picStats2"
        Me.picStats2.Size = New System.Drawing.Size(20, 20)
        Me.picStats2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStats2.TabIndex = 310
        Me.picStats2.TabStop = False
        '
        'lblChickenName2
        '
        Me.lblChickenName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChickenName2.ForeColor = System.Drawing.Color.White
        Me.lblChickenName2.Location = New System.Drawing.Point(652, 144)
        Me.lblChickenName2.Name = "lblChickenName2"
        Me.lblChickenName2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblChickenName2.Size = New System.Drawing.Size(89, 20)
        Me.lblChickenName2.TabIndex = 311
        Me.lblChickenName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChickenName1
        '
        Me.lblChickenName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChickenName1.ForeColor = System.Drawing.Color.White
        Me.lblChickenName1.Location = New System.Drawing.Point(54, 144)
        Me.lblChickenName1.Name = "lblChickenName1"
        Me.lblChickenName1.Size = New System.Drawing.Size(116, 20)
        Me.lblChickenName1.TabIndex = 312
        Me.lblChickenName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picEnemy27
        '
        Me.picEnemy27.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy27.ErrorImage = Nothing
        Me.picEnemy27.Image = CType(resources.GetObject("picEnemy27.Image"), System.Drawing.Image)
        Me.picEnemy27.InitialImage = Nothing
        Me.picEnemy27.Location = New System.Drawing.Point(660, 576)
        Me.picEnemy27.Name = "picEnemy27"
        Me.picEnemy27.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy27.TabIndex = 313
        Me.picEnemy27.TabStop = False
        Me.picEnemy27.Visible = False
        '
        'picEnemy18
        '
        Me.picEnemy18.BackColor = System.Drawing.Color.Transparent
        Me.picEnemy18.ErrorImage = Nothing
        Me.picEnemy18.Image = CType(resources.GetObject("picEnemy18.Image"), System.Drawing.Image)
        Me.picEnemy18.InitialImage = Nothing
        Me.picEnemy18.Location = New System.Drawing.Point(440, 576)
        Me.picEnemy18.Name = "picEnemy18"
        Me.picEnemy18.Size = New System.Drawing.Size(20, 20)
        Me.picEnemy18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEnemy18.TabIndex = 314
        Me.picEnemy18.TabStop = False
        Me.picEnemy18.Visible = False
        '
        'frmBattle
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.picEnemy18)
        Me.Controls.Add(Me.picEnemy27)
        Me.Controls.Add(Me.lblChickenName1)
        Me.Controls.Add(Me.lblChickenName2)
        Me.Controls.Add(Me.picStats2)
        Me.Controls.Add(Me.picStats1)
        Me.Controls.Add(Me.lblRank2)
        Me.Controls.Add(Me.lblRank)
        Me.Controls.Add(Me.lblHit2)
        Me.Controls.Add(Me.lblHit1)
        Me.Controls.Add(Me.lblDefense2)
        Me.Controls.Add(Me.lblDefense1)
        Me.Controls.Add(Me.lblPower2)
        Me.Controls.Add(Me.lblPower1)
        Me.Controls.Add(Me.barBehaviorME)
        Me.Controls.Add(Me.barBehaviorYOU)
        Me.Controls.Add(Me.barSpeedMe)
        Me.Controls.Add(Me.barSpeedYou)
        Me.Controls.Add(Me.barSkillMe)
        Me.Controls.Add(Me.barHealthMe)
        Me.Controls.Add(Me.barSkillYou)
        Me.Controls.Add(Me.barHealthYou)
        Me.Controls.Add(Me.skill24)
        Me.Controls.Add(Me.skill23)
        Me.Controls.Add(Me.skill22)
        Me.Controls.Add(Me.lblAutoBattle)
        Me.Controls.Add(Me.lblStatus2)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblSpeed2)
        Me.Controls.Add(Me.lblBehavior2)
        Me.Controls.Add(Me.lblSkill2)
        Me.Controls.Add(Me.lblHealth2)
        Me.Controls.Add(Me.lblSpeed1)
        Me.Controls.Add(Me.lblBehavior1)
        Me.Controls.Add(Me.lblSkill1)
        Me.Controls.Add(Me.lblHealth1)
        Me.Controls.Add(Me.lblArmor2)
        Me.Controls.Add(Me.lblWeapon2)
        Me.Controls.Add(Me.lblArmor1)
        Me.Controls.Add(Me.lblWeapon1)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.pic4)
        Me.Controls.Add(Me.pic5)
        Me.Controls.Add(Me.pic3)
        Me.Controls.Add(Me.pic2)
        Me.Controls.Add(Me.lblName2)
        Me.Controls.Add(Me.picWeapon2)
        Me.Controls.Add(Me.picArmor2)
        Me.Controls.Add(Me.imgHero2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.picWeapon1)
        Me.Controls.Add(Me.picArmor1)
        Me.Controls.Add(Me.imgHero)
        Me.Controls.Add(Me.imgBackground)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.skill1)
        Me.Controls.Add(Me.skill21)
        Me.Controls.Add(Me.skill20)
        Me.Controls.Add(Me.skill19)
        Me.Controls.Add(Me.skill18)
        Me.Controls.Add(Me.skill17)
        Me.Controls.Add(Me.skill16)
        Me.Controls.Add(Me.skill15)
        Me.Controls.Add(Me.skill14)
        Me.Controls.Add(Me.skill13)
        Me.Controls.Add(Me.skill12)
        Me.Controls.Add(Me.skill11)
        Me.Controls.Add(Me.skill10)
        Me.Controls.Add(Me.skill9)
        Me.Controls.Add(Me.skill8)
        Me.Controls.Add(Me.skill7)
        Me.Controls.Add(Me.skill6)
        Me.Controls.Add(Me.skill3)
        Me.Controls.Add(Me.skill2)
        Me.Controls.Add(Me.skill5)
        Me.Controls.Add(Me.skill4)
        Me.Controls.Add(Me.txtText)
        Me.Controls.Add(Me.picEnemy23)
        Me.Controls.Add(Me.picEnemy22)
        Me.Controls.Add(Me.picEnemy21)
        Me.Controls.Add(Me.picEnemy20)
        Me.Controls.Add(Me.picEnemy19)
        Me.Controls.Add(Me.picEnemy17)
        Me.Controls.Add(Me.picEnemy16)
        Me.Controls.Add(Me.picEnemy15)
        Me.Controls.Add(Me.picEnemy14)
        Me.Controls.Add(Me.picEnemy13)
        Me.Controls.Add(Me.picEnemy12)
        Me.Controls.Add(Me.picEnemy11)
        Me.Controls.Add(Me.picEnemy10)
        Me.Controls.Add(Me.picEnemy9)
        Me.Controls.Add(Me.picEnemy8)
        Me.Controls.Add(Me.picEnemy7)
        Me.Controls.Add(Me.picEnemy6)
        Me.Controls.Add(Me.picEnemy5)
        Me.Controls.Add(Me.picEnemy4)
        Me.Controls.Add(Me.picEnemy3)
        Me.Controls.Add(Me.picEnemy2)
        Me.Controls.Add(Me.picEnemy1)
        Me.Controls.Add(Me.picEnemy26)
        Me.Controls.Add(Me.picEnemy25)
        Me.Controls.Add(Me.picEnemy24)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmBattle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Battle"
        Me.imgBackground.ResumeLayout(False)
        Me.imgBackground.PerformLayout()
        CType(Me.picCallout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAttackYou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAttackMe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChicken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCallout2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStand2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgHero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWeapon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWeapon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArmor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgHero2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skill22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStats1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStats2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEnemy18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class

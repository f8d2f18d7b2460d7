Partial Class frmBattle
    Inherits System.Windows.Forms.Form

    Private selectType As Byte
    Private selectTypeNumber As Integer
    Private LatestTalkString As String
    Private totalItemsUsed As Integer
    Private totalItemsUsed2 As Integer
    Private ChickenWalk1Direction As Byte
    Private ChickenWalk2Direction As Byte
    Private bloodCounter As Integer
    ' A read can end inside a message, so its last message waits here for the next tick.
    Private lastMessage As String = ""
    Private DEFENDENABLED1 As Boolean
    Private DEFENDENABLED2 As Boolean
    Private animationMe As Integer
    Private animationYou As Integer
    Private animationTypeMe As String
    Private animationTypeYou As String
    Private oldAbilities(2) As String
    Private numTurns1 As Integer
    Private numTurns2 As Integer
    Private SPECIALABILITY1 As Byte

    Friend lblRank As System.Windows.Forms.Label
    Friend lblRank2 As System.Windows.Forms.Label

    Friend WithEvents picStats1 As System.Windows.Forms.PictureBox
    Friend WithEvents picStats2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblChickenName2 As System.Windows.Forms.Label
    Friend WithEvents lblChickenName1 As System.Windows.Forms.Label
    Friend WithEvents picEnemy27 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy18 As System.Windows.Forms.PictureBox

    Private SPECIALABILITY2 As Byte
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tmrSpeed1 As System.Windows.Forms.Timer
    Friend WithEvents tmrSpeed2 As System.Windows.Forms.Timer
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgHero As System.Windows.Forms.PictureBox
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents imgHero2 As System.Windows.Forms.PictureBox
    Friend WithEvents picStand2 As System.Windows.Forms.PictureBox
    Friend WithEvents picStand As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor1 As System.Windows.Forms.PictureBox
    Friend WithEvents picWeapon1 As System.Windows.Forms.PictureBox
    Friend WithEvents picWeapon2 As System.Windows.Forms.PictureBox
    Friend WithEvents picArmor2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblWeapon1 As System.Windows.Forms.Label
    Friend WithEvents lblArmor1 As System.Windows.Forms.Label
    Friend WithEvents lblWeapon2 As System.Windows.Forms.Label
    Friend WithEvents lblArmor2 As System.Windows.Forms.Label
    Friend WithEvents txtText As System.Windows.Forms.TextBox
    Friend WithEvents lblHealth1 As System.Windows.Forms.Label
    Friend WithEvents lblSkill1 As System.Windows.Forms.Label
    Friend WithEvents lblBehavior1 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed1 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed2 As System.Windows.Forms.Label
    Friend WithEvents lblBehavior2 As System.Windows.Forms.Label
    Friend WithEvents lblSkill2 As System.Windows.Forms.Label
    Friend WithEvents lblHealth2 As System.Windows.Forms.Label
    Friend WithEvents tmrHeroDead As System.Windows.Forms.Timer
    Friend WithEvents tmrEnemyDead As System.Windows.Forms.Timer
    Friend WithEvents tmrTaunt As System.Windows.Forms.Timer
    Friend WithEvents tmrTaunt2 As System.Windows.Forms.Timer
    Friend WithEvents tmrTauntClean As System.Windows.Forms.Timer
    Friend WithEvents tmrTauntClean2 As System.Windows.Forms.Timer
    Friend WithEvents lblTalk2 As System.Windows.Forms.Label
    Friend WithEvents lblTalk1 As System.Windows.Forms.Label
    Friend WithEvents barHealthYou As System.Windows.Forms.ProgressBar
    Friend WithEvents barSkillYou As System.Windows.Forms.ProgressBar
    Friend WithEvents barSkillMe As System.Windows.Forms.ProgressBar
    Friend WithEvents barHealthMe As System.Windows.Forms.ProgressBar
    Friend WithEvents barSpeedMe As System.Windows.Forms.ProgressBar
    Friend WithEvents barSpeedYou As System.Windows.Forms.ProgressBar
    Friend WithEvents barBehaviorME As System.Windows.Forms.ProgressBar
    Friend WithEvents barBehaviorYOU As System.Windows.Forms.ProgressBar
    Friend WithEvents picCallout1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblPower1 As System.Windows.Forms.Label
    Friend WithEvents lblDefense1 As System.Windows.Forms.Label
    Friend WithEvents lblHit1 As System.Windows.Forms.Label
    Friend WithEvents lblPower2 As System.Windows.Forms.Label
    Friend WithEvents lblDefense2 As System.Windows.Forms.Label
    Friend WithEvents lblHit2 As System.Windows.Forms.Label
    Friend WithEvents lblStatus2 As System.Windows.Forms.Label
    Friend WithEvents lblAutoBattle As System.Windows.Forms.Label
    Friend WithEvents lblDamage1 As System.Windows.Forms.Label
    Friend WithEvents lblDamage2 As System.Windows.Forms.Label
    Friend WithEvents tmrDamage1 As System.Windows.Forms.Timer
    Friend WithEvents tmrDamage2 As System.Windows.Forms.Timer
    Friend WithEvents tmrChickenWalk1 As System.Windows.Forms.Timer
    Friend WithEvents tmrChickenWalk2 As System.Windows.Forms.Timer
    Friend WithEvents picChicken2 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrBlood As System.Windows.Forms.Timer
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy1 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy2 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy3 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy4 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy5 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy6 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy7 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy8 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy9 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy10 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy11 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy12 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy25 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy24 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy23 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy22 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy21 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy20 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy19 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy17 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy16 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy15 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy14 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy13 As System.Windows.Forms.PictureBox
    Friend WithEvents picEnemy26 As System.Windows.Forms.PictureBox
    Friend WithEvents picCallout2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBackground As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents skill1 As System.Windows.Forms.PictureBox
    Friend WithEvents skill2 As System.Windows.Forms.PictureBox
    Friend WithEvents skill3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAttackMe As System.Windows.Forms.PictureBox
    Friend WithEvents tmrAni1 As System.Windows.Forms.Timer
    Friend WithEvents tmrAni2 As System.Windows.Forms.Timer
    Friend WithEvents tmrSpecialAbility As System.Windows.Forms.Timer
    Friend WithEvents picChicken3 As System.Windows.Forms.PictureBox
    Friend WithEvents picChicken4 As System.Windows.Forms.PictureBox
    Friend WithEvents skill6 As System.Windows.Forms.PictureBox
    Friend WithEvents skill5 As System.Windows.Forms.PictureBox
    Friend WithEvents skill4 As System.Windows.Forms.PictureBox
    Friend WithEvents skill9 As System.Windows.Forms.PictureBox
    Friend WithEvents skill8 As System.Windows.Forms.PictureBox
    Friend WithEvents skill7 As System.Windows.Forms.PictureBox
    Friend WithEvents skill12 As System.Windows.Forms.PictureBox
    Friend WithEvents skill11 As System.Windows.Forms.PictureBox
    Friend WithEvents skill10 As System.Windows.Forms.PictureBox
    Friend WithEvents skill15 As System.Windows.Forms.PictureBox
    Friend WithEvents skill14 As System.Windows.Forms.PictureBox
    Friend WithEvents skill13 As System.Windows.Forms.PictureBox
    Friend WithEvents skill18 As System.Windows.Forms.PictureBox
    Friend WithEvents skill17 As System.Windows.Forms.PictureBox
    Friend WithEvents skill16 As System.Windows.Forms.PictureBox
    Friend WithEvents skill21 As System.Windows.Forms.PictureBox
    Friend WithEvents skill20 As System.Windows.Forms.PictureBox
    Friend WithEvents skill19 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrKeepAlive As System.Windows.Forms.Timer
    Friend WithEvents imgAttackYou As System.Windows.Forms.PictureBox
    Friend WithEvents skill24 As System.Windows.Forms.PictureBox
    Friend WithEvents skill23 As System.Windows.Forms.PictureBox
    Friend WithEvents skill22 As System.Windows.Forms.PictureBox
End Class

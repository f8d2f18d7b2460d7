' Holds the game's shared state as public module fields, so any form or module can read and write
' it directly without passing values around. It covers settings and key bindings, networking
' objects, the hero's stats and inventory, twelve chicken slots stored as parallel arrays, the
' current enemy's battle stats, and the tile map. Callers must keep the parallel arrays and their
' shared indexes in step.
Option Explicit On
Imports Microsoft.DirectX.AudioVideoPlayback

Module Variables
    Public FILENAME As String
    Public whatFormDoILoad As String

    Public DOSAVE As Boolean

    Public OLDSONG As Integer
    Public SONG As Integer

    ''' <summary>
    ''' Declared with upper bound 2, so it holds three entries, indexes 0 to 2.
    ''' </summary>
    Public ChickenItemsEnemy(2) As Byte
    Public USEDABILITY As Byte


    ''' <summary>
    ''' Built on first access to the module, so every reference to GraphicsForm reaches this same
    ''' frmGraphics instance.
    ''' </summary>
    Public GraphicsForm As New frmGraphics
    Public DialogColor(5) As Byte
    ''' <summary>
    ''' Upper bound 49 gives fifty taunt strings, indexes 0 to 49.
    ''' </summary>
    Public Taunts(49) As String
    Public TrainerAbilities(2) As String
    Public SelectArea(11) As Byte
    Public Medals(2) As Byte



    'battle virables
    Public CHICKENSELECTED As Integer
    Public oldLevel As Integer
    Public willItAttack As Boolean


    ''' <summary>
    ''' Starts as Nothing, so code must test it before calling into the DirectX Audio object.
    ''' </summary>
    Public backgroundMusic As Audio = Nothing
    Public EnableAutoBattle As Byte
    Public canceledFight As Boolean

    Public WHOAMI As Byte '1 server, 2 client
    Public thePORT As String
    Public theIP As String

    ''' <summary>
    ''' The socket objects and networkStream stay Nothing, and ISCONNECTED stays False, until other
    ''' code assigns them.
    ''' </summary>
    Public myListener As System.Net.Sockets.TcpListener
    Public tcpClient As System.Net.Sockets.TcpClient
    Public ISCONNECTED As Boolean
    Public networkStream As System.Net.Sockets.NetworkStream


    Public KeyMoveRIGHT As Integer
    Public KeyMoveLEFT As Integer
    Public KeyMoveUP As Integer
    Public KeyMoveDOWN As Integer
    Public KeySELECT As Integer
    Public KeyCANCEL As Integer
    Public KeyACTION As Integer

    Public TilePaper As Byte
    Public EnableMidi As Byte
    Public EnableSound As Byte
    Public EnableWallpaper As Byte

    'HERO STATS
    Public CASH As Integer
    Public HERONAME As String
    Public HEROID As Byte

    ''' <summary>
    ''' Eight counters, indexes 0 to 7, lining up position by position with ItemNames and ItemIcons.
    ''' </summary>
    Public Items(7) As Integer
    ''' <summary>
    ''' The names of Items(0 to 7) and their icons in ImageItems (the order frmStatusScreen shows).
    ''' </summary>
    Public ItemNames() As String = {"Seed", "Prozac", "Berry", "Blue Potion", "Yellow Potion", "Purple Potion", "Green Potion", "Red Potion"}
    ''' <summary>
    ''' ItemIcons(i) is the icon index for item i; for example, Berry at position 2 uses icon 7.
    ''' </summary>
    Public ItemIcons() As Integer = {0, 1, 7, 2, 8, 6, 9, 10}

    Public WINS As Integer
    Public LOSSES As Integer
    Public FORFIETS As Integer
    Public RANK As Byte
    Public AREA As Byte

    ''' <summary>
    ''' Each Chicken array has twelve slots, 0 to 11, and one index across all of them describes one
    ''' chicken, so resizing means changing every array together.
    ''' </summary>
    Public ChickenPower(11) As Integer
    Public ChickenDefense(11) As Integer
    Public ChickenSpeed(11) As Integer
    Public ChickenHp(11) As Integer
    Public ChickenHpMax(11) As Integer
    Public ChickenMp(11) As Integer
    Public ChickenMpMax(11) As Integer
    Public ChickenName(11) As String
    Public ChickenWeapon(11) As Integer
    Public ChickenArmor(11) As Integer
    Public ChickenHelmet(11) As Integer
    Public ChickenSpecial1(11) As String
    Public ChickenSpecial2(11) As String
    Public ChickenSpecial3(11) As String
    Public ChickenSpecial4(11) As String
    Public ChickenSpecial5(11) As String
    Public ChickenSpecial6(11) As String

    Public ChickenExperience(11) As Integer
    Public ChickenType(11) As Integer
    Public ChickenRank(11) As Integer
    Public chickenWins(11) As Integer
    Public chickenLosses(11) As Integer
    Public chickenForfeits(11) As Integer
    Public ChickenExperienceNext(11) As Integer


    'ENEMY BATTLE STATS
    Public ChickenPowerEnemy As Integer
    Public ChickenDefenseEnemy As Integer
    Public ChickenSpeedEnemy As Integer
    Public ChickenHpEnemy As Integer
    Public ChickenHpMaxEnemy As Integer
    Public ChickenMpEnemy As Integer
    Public ChickenMpMaxEnemy As Integer
    Public EnemyName As String
    Public PictureEnemy As Byte
    Public ChickenEnemyName As String
    Public ChickenWeaponEnemy As Byte
    Public ChickenArmorEnemy As Byte
    Public ChickenHelmetEnemy As Byte
    Public ChickenSpecial1Enemy As String
    Public ChickenSpecial2Enemy As String
    Public ChickenSpecial3Enemy As String
    Public ChickenTypeEnemy As Byte
    Public ChickenRankEnemy As Integer
    Public ChickenSpeedTickEnemy As Byte
    Public EnemySpecial1 As String
    Public EnemySpecial2 As String
    Public EnemySpecial3 As String

    Public HeroX As Integer
    Public HeroY As Integer
    Public moveDirection As Byte
    Public FightType As Byte
    Public moveHero As Byte
    Public MapX As Byte
    Public MapY As Byte
    Public MapLayer As Integer
    Public TALK As Integer
    Public BATTLEARENA As Integer

    ''' <summary>
    ''' The dimensions 400 x 300 x 4 x 2 allocate 960,000 bytes up front.
    ''' </summary>
    Public mapTiles(399, 299, 3, 1) As Byte


End Module

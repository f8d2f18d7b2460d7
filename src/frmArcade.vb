''' <summary>
''' Sets up a single arcade battle on a Windows Forms screen. Arrow pictures and random links cycle
''' through the player's trainer, the player's chicken, the opponent chicken and the arena. Combo
''' boxes pick ranks, fight type, items and equipment. OK copies these picks into shared battle
''' variables (names, ranks, abilities, stats, gear, items), starts a song and shows the battle form
''' modally, then resets the music. Save and Load write and read the four private picks and five
''' combo indexes as lines of a text file in one fixed order, so the two handlers must change
''' together.
''' </summary>
Public Class frmArcade

    ''' <summary>
    ''' The arrow handlers keep TRAINER in 0 to 6 and both chicken picks in 0 to 7. All three start
    ''' at 0, which matches the first images shown in Load.
    ''' </summary>
    Private TRAINER As Integer, CHICKEN As Integer, CHICKEN2 As Integer
    ''' <summary>
    ''' Stays in 1 to 21 because it forms the background file name. It starts at 1 to match the
    ''' "1.bmp" image loaded at startup.
    ''' </summary>
    Private ARENA As Integer = 1

    Private Sub lblOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOk.Click

        ' Generate Chicken Opponent Names
        getOpponentNAMES()

        BATTLEARENA = ARENA

        ' Get our fight type
        If cboType.SelectedIndex = 1 Then
            ' Only indexes 1 to 3 assign FightType. Index 0, the startup default, leaves FightType
            ' at whatever value it already holds.
            FightType = 30
        End If

        If cboType.SelectedIndex = 2 Then
            FightType = 31
        End If

        If cboType.SelectedIndex = 3 Then
            FightType = 32
        End If

        ' Chicken
        ChickenName(0) = getRandomChickenName()
        ChickenType(0) = CHICKEN
        ' Rank is five times the one-based combo position, so index 0 gives rank 5 and index 2
        ' gives rank 15.
        ChickenRank(0) = (cboRank.SelectedIndex + 1) * 5

        ChickenTypeEnemy = CHICKEN2
        ChickenRankEnemy = (cboRank2.SelectedIndex + 1) * 5

        ' Trainer
        TrainerAbilities(0) = GetTrainerAbilityDescription(HEROID, 1)
        ' Ability slots 1 to 3 come from HEROID, which the trainer arrows, the random link and
        ' Load keep equal to TRAINER.
        TrainerAbilities(1) = GetTrainerAbilityDescription(HEROID, 2)
        TrainerAbilities(2) = GetTrainerAbilityDescription(HEROID, 3)

        ' Specials
        ChickenSpecial1(0) = GetChickenAbilityDescription(CHICKEN, 1)
        ChickenSpecial2(0) = GetChickenAbilityDescription(CHICKEN, 2)
        ChickenSpecial3(0) = GetChickenAbilityDescription(CHICKEN, 3)
        ChickenSpecial4(0) = GetChickenAbilityDescription(CHICKEN, 4)
        ' The player's chicken gets all six ability descriptions. The opponent gets only three,
        ' chosen below.
        ChickenSpecial5(0) = GetChickenAbilityDescription(CHICKEN, 5)
        ChickenSpecial6(0) = GetChickenAbilityDescription(CHICKEN, 6)

        'Enemy Specials
        If ChickenTypeEnemy = 6 Then
            ' Chicken type 6 as the opponent gets three randomly drawn abilities. Every other type
            ' uses its own slots 4 to 6.
            ChickenSpecial1Enemy = getRandomAbility(1)
            ChickenSpecial2Enemy = getRandomAbility(2)
            ChickenSpecial3Enemy = getRandomAbility(3)
        Else
            ChickenSpecial1Enemy = GetChickenAbilityDescription(CHICKEN2, 4)
            ChickenSpecial2Enemy = GetChickenAbilityDescription(CHICKEN2, 5)
            ChickenSpecial3Enemy = GetChickenAbilityDescription(CHICKEN2, 6)
        End If

        ' Chicken Stats

        ' First, for us - set our MIN stats
        setMinHeroStats(CHICKEN, 0)

        ' Now for Opponent - set THEIR MIN stats
        setMinEnemyStats(CHICKEN2)

        ' Chicken names

        ChickenEnemyName = getRandomChickenName()

        ' The same counter serves the player and enemy growth loops.
        Dim loop1 As Integer

        ' Rank N adds N-1 rounds of per-level gains on top of the minimum stats, so rank 5 adds
        ' four increments. The getChickenStats index picks the stat: 0 HP, 1 MP, 2 power, 3 speed,
        ' 4 defense.
        For loop1 = 1 To ChickenRank(0) - 1

            ChickenPower(0) += getChickenStats(CHICKEN, 2)
            ChickenHpMax(0) += getChickenStats(CHICKEN, 0)
            ChickenMpMax(0) += getChickenStats(CHICKEN, 1)
            ChickenDefense(0) += getChickenStats(CHICKEN, 4)
            ChickenSpeed(0) += getChickenStats(CHICKEN, 3)

        Next

        ' This mirrors the player loop. For example, enemy rank 15 adds fourteen rounds of gains
        ' to the enemy's minimum stats.
        For loop1 = 1 To ChickenRankEnemy - 1

            ChickenPowerEnemy += getChickenStats(CHICKEN2, 2)
            ChickenHpMaxEnemy += getChickenStats(CHICKEN2, 0)
            ChickenMpMaxEnemy += getChickenStats(CHICKEN2, 1)
            ChickenDefenseEnemy += getChickenStats(CHICKEN2, 4)
            ChickenSpeedEnemy += getChickenStats(CHICKEN2, 3)

        Next

        ' The call order is minimums first, then growth, then the max step. This step runs after
        ' both loops so it sees the grown values.
        setMaxHeroStats(CHICKEN, 0)

        setMaxEnemyStats(CHICKEN2)


        ' Current HP and MP start full. They must be copied only after the max steps, or they
        ' could differ from the final maximums.
        ChickenHpEnemy = ChickenHpMaxEnemy
        ChickenMpEnemy = ChickenMpMaxEnemy

        ChickenHp(0) = ChickenHpMax(0)
        ChickenMp(0) = ChickenMpMax(0)

        ' Both sides get the same equipment index in weapon, armor and helmet, so neither has a
        ' gear edge.
        ChickenWeapon(0) = cboEquipment.SelectedIndex
        ChickenArmor(0) = cboEquipment.SelectedIndex
        ChickenHelmet(0) = cboEquipment.SelectedIndex

        ChickenWeaponEnemy = cboEquipment.SelectedIndex
        ChickenArmorEnemy = cboEquipment.SelectedIndex
        ChickenHelmetEnemy = cboEquipment.SelectedIndex

        ' Each of the three item slots, on both sides, gets the combo index times three. For
        ' example, index 2 gives 6 in each slot and index 0 gives 0.
        Items(0) = cboItems.SelectedIndex * 3
        Items(1) = cboItems.SelectedIndex * 3
        Items(2) = cboItems.SelectedIndex * 3

        ChickenItemsEnemy(0) = cboItems.SelectedIndex * 3
        ChickenItemsEnemy(1) = cboItems.SelectedIndex * 3
        ChickenItemsEnemy(2) = cboItems.SelectedIndex * 3

        ' ShowDialog blocks until the battle form closes. The song is then reset to 0 and the form
        ' disposed.
        SONG = RAND(5, 11)
        doMusic(SONG)
        Dim frm As New frmBattle
        frm.ShowDialog()
        frm.Dispose()
        SONG = 0
        doMusic(SONG)
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' The OR keeps any extended styles the base class already set. Along with the paint
            ' styles set in Load, it aims to cut flicker during the many image swaps.
            cp.ExStyle = cp.ExStyle Or 33554432 ' Turn on WS_EX_COMPOSITED
            Return cp
        End Get
    End Property

    Private Sub frmArcade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' UpdateStyles below applies these paint and double-buffer flags to the live window.
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)

        Me.UpdateStyles()

        ' This is a relative path, so the file is looked up against the current working directory.
        ' The same image becomes the background of the three picture boxes below.
        Panel1.BackgroundImage = New Bitmap("background.jpg")

        ' Get our trainer and chickens

        picBattleArena.Image = New Bitmap("Graphics/Backgrounds/1.bmp")

        picChicken.Image = GraphicsForm.ImageChicken.Images(0)
        picChicken2.Image = GraphicsForm.ImageChicken.Images(0)
        picTrainer.Image = GraphicsForm.ImageHeroFaces.Images(0)

        ' These shared globals must agree with TRAINER, which defaults to 0, the "Frank" slot in
        ' the name tables below.
        HEROID = 0
        HERONAME = "Frank"

        picChicken.BackgroundImage = Panel1.BackgroundImage
        picChicken2.BackgroundImage = Panel1.BackgroundImage
        picTrainer.BackgroundImage = Panel1.BackgroundImage

        ' Every combo starts at index 0. For cboType this means OK does not assign FightType.
        cboRank.SelectedIndex = 0
        cboRank2.SelectedIndex = 0

        cboItems.SelectedIndex = 0
        cboType.SelectedIndex = 0
        cboEquipment.SelectedIndex = 0

        CHICKENSELECTED = 0

        ' Both sets of arrows reuse the images held on GraphicsForm rather than loading their own
        ' files.
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowLeft2.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowLeft3.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowLeft24.Image = GraphicsForm.picTileArrowLeft.Image

        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image
        picTileArrowRight2.Image = GraphicsForm.picTileArrowRight.Image
        picTileArrowRight3.Image = GraphicsForm.picTileArrowRight.Image
        picTileArrowRight4.Image = GraphicsForm.picTileArrowRight.Image

    End Sub

    Private Sub lblCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCancel.Click

        PlayClickSound()

        ' Disposing closes the form without touching any shared battle settings.
        Dispose()
    End Sub

    Private Sub lblSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSave.Click

        Dim response As Integer

        PlayClickSound()

        Dim FILE As IO.StreamWriter

        ' MsgBox returns vbCancel when the user cancels, and then nothing is written.
        response = MsgBox("Save the current configuration?", MsgBoxStyle.OkCancel)

        If response = vbCancel Then

            Exit Sub

        End If

        ' Let's set up our error trap
        On Error GoTo errtrap

        ' GETPATH fills FILENAME with a base path, and the relative configuration path is appended
        ' to it.
        GETPATH()

        FILENAME = FILENAME & "Configuration\arcade.ini"

        ' CreateText replaces any earlier save with this one.
        FILE = IO.File.CreateText(FILENAME)

        ' A header line comes first, then nine values one per line. lblLoad_Click skips the header
        ' and reads the values back in exactly this order.
        FILE.WriteLine("[ARCADE MODE SETTINGS]")

        FILE.WriteLine(TRAINER)
        FILE.WriteLine(CHICKEN)
        FILE.WriteLine(CHICKEN2)
        FILE.WriteLine(ARENA)

        FILE.WriteLine(cboRank.SelectedIndex)
        FILE.WriteLine(cboRank2.SelectedIndex)
        FILE.WriteLine(cboType.SelectedIndex)

        FILE.WriteLine(cboItems.SelectedIndex)
        FILE.WriteLine(cboEquipment.SelectedIndex)

        FILE.Close()

        Exit Sub

errtrap:

        ' The writer is closed only if the error came after it was created.
        If FILE IsNot Nothing Then FILE.Close()
        MsgBox("An error has occured creating the configuration file in function lblSave_Click() in frmArcade!  The exact error was:  " & Err.Description, MsgBoxStyle.Critical, "An error has occured!")

    End Sub

    Private Sub lblLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLoad.Click

        Dim FILE As IO.StreamReader, response As Integer, tempstr As String

        PlayClickSound()

        GETPATH()

        FILENAME = FILENAME & "Configuration\arcade.ini"

        ' The file's existence is checked before the user is asked to confirm.
        If Not IO.File.Exists(FILENAME) Then
            MsgBox("No file exists...please save one first...")
            Exit Sub
        End If

        ' The reader is opened before the confirmation prompt, so the cancel path has to close it
        ' itself.
        FILE = New IO.StreamReader(FILENAME)

        response = MsgBox("Load the previous configuration?", MsgBoxStyle.OkCancel)

        If response = vbCancel Then

            FILE.Close()
            Exit Sub

        End If

        ' Let's set up our error trap
        On Error GoTo errtrap

        ' Let's get it in!

        tempstr = FILE.ReadLine

        ' Each line is converted implicitly from String to Integer. A non-numeric line, or a combo
        ' index out of range, raises an error that jumps to errtrap. Values read before that point
        ' stay applied.
        TRAINER = FILE.ReadLine
        CHICKEN = FILE.ReadLine
        CHICKEN2 = FILE.ReadLine
        ARENA = FILE.ReadLine

        cboRank.SelectedIndex = FILE.ReadLine
        cboRank2.SelectedIndex = FILE.ReadLine
        cboType.SelectedIndex = FILE.ReadLine

        cboItems.SelectedIndex = FILE.ReadLine
        cboEquipment.SelectedIndex = FILE.ReadLine

        ' The combos redraw themselves when SelectedIndex changes, but the picture boxes are
        ' refreshed by hand from the loaded indexes.
        picChicken.Image = GraphicsForm.ImageChicken.Images(CHICKEN)
        picChicken2.Image = GraphicsForm.ImageChicken.Images(CHICKEN2)
        picBattleArena.Image = New Bitmap("Graphics/Backgrounds/" & ARENA.ToString & ".bmp")

        ' This step keeps HEROID and HERONAME in line with the loaded trainer, using the same
        ' index-to-name table as the arrow and random handlers.
        HEROID = TRAINER

        Select Case TRAINER
            Case 0
                HERONAME = "Frank"
            Case 1
                HERONAME = "Ryu"
            Case 2
                HERONAME = "Marlee"
            Case 3
                HERONAME = "Nina"
            Case 4
                HERONAME = "Jo"
            Case 5
                HERONAME = "Paula"
            Case 6
                HERONAME = "Kan"
        End Select

        picTrainer.Image = GraphicsForm.ImageHeroFaces.Images(HEROID)

        FILE.Close()

        Exit Sub

errtrap:

        ' Closing the reader on failure releases the file, and the error text is then shown to the
        ' user.
        FILE.Close()
        MsgBox("An error has occured loading the configuration file in function lblLoad_Click() in frmArcade!  The exact error was:  " & Err.Description, MsgBoxStyle.Critical, "An error has occured!")

    End Sub

    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click

        PlayClickSound()

        CHICKEN += 1

        ' This wraps past the last of the eight chicken images back to index 0.
        If CHICKEN = 8 Then CHICKEN = 0

        picChicken.Image = GraphicsForm.ImageChicken.Images(CHICKEN)

    End Sub

    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click

        PlayClickSound()

        CHICKEN -= 1

        If CHICKEN = -1 Then CHICKEN = 7

        picChicken.Image = GraphicsForm.ImageChicken.Images(CHICKEN)

    End Sub

    Private Sub picTileArrowRight4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight4.Click

        PlayClickSound()

        TRAINER += 1

        ' This wraps after the seventh trainer. The name table below is repeated in four handlers,
        ' so a new trainer must be added to each of them.
        If TRAINER = 7 Then TRAINER = 0

        HEROID = TRAINER

        Select Case TRAINER
            Case 0
                HERONAME = "Frank"
            Case 1
                HERONAME = "Ryu"
            Case 2
                HERONAME = "Marlee"
            Case 3
                HERONAME = "Nina"
            Case 4
                HERONAME = "Jo"
            Case 5
                HERONAME = "Paula"
            Case 6
                HERONAME = "Kan"
        End Select

        picTrainer.Image = GraphicsForm.ImageHeroFaces.Images(HEROID)

    End Sub

    Private Sub picTileArrowLeft24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft24.Click

        PlayClickSound()

        TRAINER -= 1

        ' Stepping left from trainer 0 wraps to 6, the last entry in the name table.
        If TRAINER = -1 Then TRAINER = 6

        HEROID = TRAINER

        Select Case TRAINER
            Case 0
                HERONAME = "Frank"
            Case 1
                HERONAME = "Ryu"
            Case 2
                HERONAME = "Marlee"
            Case 3
                HERONAME = "Nina"
            Case 4
                HERONAME = "Jo"
            Case 5
                HERONAME = "Paula"
            Case 6
                HERONAME = "Kan"
        End Select

        picTrainer.Image = GraphicsForm.ImageHeroFaces.Images(HEROID)

    End Sub

    Private Sub picTileArrowRight3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight3.Click

        PlayClickSound()

        ARENA -= 1

        ' Moving down from 1 wraps to 21, so a "0.bmp" is never requested.
        If ARENA = 0 Then ARENA = 21

        picBattleArena.Image = New Bitmap("Graphics/Backgrounds/" & ARENA.ToString & ".bmp")

    End Sub

    Private Sub picTileArrowLeft3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft3.Click

        PlayClickSound()

        ARENA += 1

        ' Moving up from 21 wraps to 1, keeping the file name between "1.bmp" and "21.bmp".
        If ARENA = 22 Then ARENA = 1

        picBattleArena.Image = New Bitmap("Graphics/Backgrounds/" & ARENA.ToString & ".bmp")

    End Sub

    Private Sub picTileArrowLeft2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft2.Click

        PlayClickSound()

        CHICKEN2 -= 1

        ' Stepping left from opponent chicken 0 wraps to 7, the same range the player's chicken
        ' uses.
        If CHICKEN2 = -1 Then CHICKEN2 = 7

        picChicken2.Image = GraphicsForm.ImageChicken.Images(CHICKEN2)

    End Sub

    Private Sub picTileArrowRight2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight2.Click

        PlayClickSound()

        CHICKEN2 += 1

        ' Stepping right from opponent chicken 7 wraps back to 0.
        If CHICKEN2 = 8 Then CHICKEN2 = 0

        picChicken2.Image = GraphicsForm.ImageChicken.Images(CHICKEN2)

    End Sub

    Private Sub frmArcade_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Dim KEY As Integer

        PlayClickSound()

        KEY = CInt(e.KeyCode)

        ' Every key plays the click sound, but only the KeyCANCEL code closes the form.
        If KEY = KeyCANCEL Then Dispose()

    End Sub

    Private Sub lnkRandom1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRandom1.LinkClicked

        PlayClickSound()

        ' The bounds match the 0 to 7 range the chicken arrows wrap within.
        CHICKEN = RAND(0, 7)

        picChicken.Image = GraphicsForm.ImageChicken.Images(CHICKEN)

    End Sub

    Private Sub lnkRandom2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRandom2.LinkClicked

        PlayClickSound()

        ' HEROID and TRAINER are set together so that OK, Save and the arrows all see the same
        ' trainer.
        HEROID = RAND(0, 6)
        TRAINER = HEROID

        Select Case HEROID
            Case 0
                HERONAME = "Frank"
            Case 1
                HERONAME = "Ryu"
            Case 2
                HERONAME = "Marlee"
            Case 3
                HERONAME = "Nina"
            Case 4
                HERONAME = "Jo"
            Case 5
                HERONAME = "Paula"
            Case 6
                HERONAME = "Kan"
        End Select

        picTrainer.Image = GraphicsForm.ImageHeroFaces.Images(HEROID)

    End Sub

    Private Sub lnkRandom3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRandom3.LinkClicked

        PlayClickSound()

        ' This is drawn from the same 0 to 7 range that the opponent arrows keep.
        CHICKEN2 = RAND(0, 7)

        picChicken2.Image = GraphicsForm.ImageChicken.Images(CHICKEN2)

    End Sub

    Private Sub linkRandom4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkRandom4.LinkClicked

        PlayClickSound()

        ' The bounds match the 1 to 21 background file names the arena arrows cycle through.
        ARENA = RAND(1, 21)

        picBattleArena.Image = New Bitmap("Graphics/Backgrounds/" & ARENA.ToString & ".bmp")

    End Sub

End Class

''' <summary>
''' Shows the player an encounter with a wild chicken, lets them pick one of their own chickens to
''' face it, and then either captures it or sends them into a battle. On load the form builds the
''' enemy from AREA, working out its rank, type and stats in shared module variables, and decides
''' whether it is aggressive by comparing its rank with the player's chickens. The arrow handlers
''' move the CHICKEN field through the 12 roster slots and copy it into CHICKENSELECTED, which the
''' status dialog and the battle use. lblCapture_Click either opens frmBattle or calls addChicken
''' directly, then records the outcome in USEDABILITY for the caller and closes the form.
''' </summary>
Public Class frmChickenAttack

    Private CHICKEN As Integer
    Private willItAttack As Boolean

    ''' <summary>
    ''' The click sound plays for every key, but only the key matching KeyCANCEL closes the form.
    ''' </summary>
    Private Sub frmChickenAttack_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Call PlayClickSound()

        Select Case Convert.ToInt32(e.KeyCode)
            Case KeyCANCEL : Me.Dispose()
        End Select
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams

        Get
            Dim myCP As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' WS_EX_COMPOSITED makes Windows paint the form and all its child controls together,
            ' off screen, which together with the double-buffer styles set in Load cuts flicker.
            myCP.ExStyle = myCP.ExStyle Or &H2000000       ' Turn on WS_EX_COMPOSITED
            Return myCP
        End Get
    End Property

    Private Sub frmChickenAttack_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()

        ' The CHICKEN field starts at 0, so resetting the selection to 0 keeps it matching the
        ' slot the form shows first. USEDABILITY stays 0 unless a capture or a fight sets it.
        CHICKENSELECTED = 0
        USEDABILITY = 0

        Panel1.BackgroundImage = New Bitmap("background.jpg")
        ' The loaded bitmap is shared with picChicken, so it is freed only once, when this form is
        ' disposed.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose
        picChicken.BackgroundImage = Panel1.BackgroundImage
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image

        If ChickenRank(CHICKEN) <> 0 Then
            picChicken.Image = GraphicsForm.ImageChicken.Images.Item(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            picChicken.Image = GraphicsForm.picNone.Image
        End If

        PictureEnemy = 0

        ' Areas 3 to 6 all produce the same enemy. Area 2 has the widest rank range and chooses
        ' between types 3 and 4 on the RAND(1, 2) result.
        Select Case AREA
            Case 1
                BATTLEARENA = 6
                ChickenRankEnemy = RAND(1, 4)
                ChickenTypeEnemy = 3
            Case 2
                BATTLEARENA = 11
                ChickenRankEnemy = RAND(3, 10)
                If RAND(1, 2) = 2 Then
                    ChickenTypeEnemy = 4
                Else
                    ChickenTypeEnemy = 3
                End If
            Case 3
                BATTLEARENA = 3
                ChickenRankEnemy = RAND(3, 5)
                ChickenTypeEnemy = 2
            Case 4
                BATTLEARENA = 3
                ChickenRankEnemy = RAND(3, 5)
                ChickenTypeEnemy = 2
            Case 5
                BATTLEARENA = 3
                ChickenRankEnemy = RAND(3, 5)
                ChickenTypeEnemy = 2
            Case 6
                BATTLEARENA = 3
                ChickenRankEnemy = RAND(3, 5)
                ChickenTypeEnemy = 2
        End Select

        ' The enemy is aggressive unless at least one owned chicken, slots 0 to count-1, has a
        ' rank at least as high. For example, enemy rank 4 with owned ranks 2 and 5 gives a tame
        ' enemy, because 5 >= 4.
        willItAttack = True

        Dim index As Integer
        Dim temp As Byte

        For index = 0 To getChickenCount() - 1
            If ChickenRank(index) >= ChickenRankEnemy Then willItAttack = False
        Next

        'Check if the char should attack, determined by level.

        'set min enemy stats
        Call setMinEnemyStats(ChickenTypeEnemy)

        'Get power and health with generation added
        For temp = 1 To ChickenRankEnemy - 1
            ' The per-level gains are added rank-1 times on top of the minimum stats. A rank 4
            ' enemy gets three additions, and a rank 1 enemy gets none. Index 2 is power, 0 HP, 1
            ' MP, 4 defense and 3 speed.
            ChickenPowerEnemy = ChickenPowerEnemy + getChickenStats(ChickenTypeEnemy, 2)
            ChickenHpMaxEnemy = ChickenHpMaxEnemy + getChickenStats(ChickenTypeEnemy, 0)
            ChickenMpMaxEnemy = ChickenMpMaxEnemy + getChickenStats(ChickenTypeEnemy, 1)
            ChickenDefenseEnemy = ChickenDefenseEnemy + getChickenStats(ChickenTypeEnemy, 4)
            ChickenSpeedEnemy = ChickenSpeedEnemy + getChickenStats(ChickenTypeEnemy, 3)
        Next

        'set max enemy stats
        Call setMaxEnemyStats(ChickenTypeEnemy)

        'set enemy stats to max
        ChickenHpEnemy = ChickenHpMaxEnemy
        ' The enemy starts the encounter at full HP and MP, because the maximums have just been
        ' fixed.
        ChickenMpEnemy = ChickenMpMaxEnemy
        ChickenEnemyName = getRandomChickenName()

        ' Type 6 takes three random abilities. Every other type uses its own ability descriptions
        ' at indexes 4 to 6.
        If ChickenTypeEnemy = 6 Then
            ChickenSpecial1Enemy = getRandomAbility(1)
            ChickenSpecial2Enemy = getRandomAbility(2)
            ChickenSpecial3Enemy = getRandomAbility(3)
        Else
            ChickenSpecial1Enemy = GetChickenAbilityDescription(ChickenTypeEnemy, 4)
            ChickenSpecial2Enemy = GetChickenAbilityDescription(ChickenTypeEnemy, 5)
            ChickenSpecial3Enemy = GetChickenAbilityDescription(ChickenTypeEnemy, 6)
        End If

        Dim strAspect As String = ""
        Select Case ChickenTypeEnemy
            Case 0 : strAspect = "Sky"
            Case 1 : strAspect = "Arctic"
            Case 2 : strAspect = "Aqua"
            Case 3 : strAspect = "Earth"
            Case 4 : strAspect = "Dark"
            Case 5 : strAspect = "Demon"
            Case 6 : strAspect = "Rainbow"
        End Select

        lblType.Text = "You have found a " & strAspect & " Chicken, level " & ChickenRankEnemy & "!"

        ' An aggressive encounter uses a taller form. The panel is kept 16 pixels shorter than the
        ' form in both layouts.
        If willItAttack = True Then
            lblAttack.Text = "NOTE:  This chicken is aggressive and must be fought."
            Me.Height = 456
            lblCapture.Text = "( FIGHT IT! )"
            Panel1.Height = 440
        Else
            lblAttack.Text = "NOTE:  It is tame and will not attack you."
            Me.Height = 304
            lblCapture.Text = "( CAPTURE IT! )"
            Panel1.Height = 288
        End If
    End Sub

    Private Sub lblCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCancel.Click
        Me.Dispose()
    End Sub

    Private Sub picChicken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken.Click
        ' The status dialog opens only when the selected slot holds a chicken, meaning its rank is
        ' nonzero.
        If ChickenRank(CHICKENSELECTED) <> 0 Then
            Dim frm As New frmChickenStatus
            frm.ShowDialog()
            frm.Dispose()
        End If
    End Sub

    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click

        PlayClickSound()

        If getChickenCount() = 0 Then Exit Sub

        CHICKEN = CHICKEN + 1
        ' Moving right wraps from slot 11 to 0, and landing on an empty slot also jumps back to 0.
        ' So the first empty slot after the roster sends the selection to the start.
        If CHICKEN = 12 Then CHICKEN = 0
        If ChickenRank(CHICKEN) = 0 Then CHICKEN = 0
        If ChickenRank(CHICKEN) <> 0 Then
            picChicken.Image = GraphicsForm.ImageChicken.Images.Item(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            picChicken.Image = GraphicsForm.picNone.Image
        End If

        CHICKENSELECTED = CHICKEN

    End Sub

    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click

        PlayClickSound()

        If getChickenCount() = 0 Then Exit Sub

        CHICKEN = CHICKEN - 1
        ' Moving left wraps from 0 to 11, and an empty slot jumps to getChickenCount() - 1. For
        ' example, with 3 chickens selected at 0: -1 becomes 11, slot 11 is empty, so the
        ' selection lands on 2.
        If CHICKEN = -1 Then CHICKEN = 11
        If ChickenRank(CHICKEN) = 0 Then CHICKEN = getChickenCount() - 1
        If ChickenRank(CHICKEN) <> 0 Then
            picChicken.Image = GraphicsForm.ImageChicken.Images.Item(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            picChicken.Image = GraphicsForm.picNone.Image
        End If

        CHICKENSELECTED = CHICKEN

    End Sub

    Private Sub lblCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCapture.Click

        'Max chickens is 12
        If getChickenCount() = 12 Then
            MsgBox("You dont have anymore room for another chicken!")
            Exit Sub
        End If

        ' FightType is set before either branch, so frmBattle sees 20 when it opens.
        FightType = 20

        If willItAttack = True Then
            'Make sure the chicken that is attacking it is alive, if it wasnt alive skip all the fighting.
            If ChickenHp(CHICKENSELECTED) = 0 Then
                MsgBox("You cant fight with a dead chicken!")
                Exit Sub
            End If

            ' The current song is saved, a random battle song from 5 to 11 plays during frmBattle,
            ' and the saved song is restored afterwards.
            OLDSONG = SONG
            SONG = RAND(5, 11)
            Call doMusic(SONG)

            'The battle takes place here.
            Dim frm As New frmBattle
            frm.ShowDialog()
            frm.Dispose()

            SONG = OLDSONG
            Call doMusic(SONG)

            Me.Dispose()

            ' The enemy is added only if the player's chicken survived and the enemy's HP reached
            ' 0 or below. Any other result leaves USEDABILITY at 1 and adds nothing.
            If ChickenHp(CHICKENSELECTED) > 0 Then
                If ChickenHpEnemy <= 0 Then
                    addChicken()
                    USEDABILITY = 2
                Else
                    USEDABILITY = 1
                End If
            Else
                USEDABILITY = 1
            End If
        Else
            ' A tame enemy is captured without a fight, and USEDABILITY is set to 2 to record the
            ' addition.
            addChicken()
            USEDABILITY = 2
        End If

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the enemy's stats into the roster arrays at the slot numbered by getChickenCount.
    ''' Every field uses that same index, so the new chicken takes the position right after the
    ''' existing count.
    ''' </summary>
    Private Sub addChicken()

        ChickenPower(getChickenCount) = ChickenPowerEnemy
        ChickenDefense(getChickenCount) = ChickenDefenseEnemy
        ChickenSpeed(getChickenCount) = ChickenSpeedEnemy
        ChickenHpMax(getChickenCount) = ChickenHpMaxEnemy
        ' A chicken won in a fight joins with 0 HP, while a tame capture joins at full HP. MP is
        ' full in both cases.
        If willItAttack = True Then
            ChickenHp(getChickenCount) = 0
        Else
            ChickenHp(getChickenCount) = ChickenHpMaxEnemy
        End If
        ChickenMpMax(getChickenCount) = ChickenMpMaxEnemy
        ChickenMp(getChickenCount) = ChickenMpMaxEnemy
        ' The new member gets all six of its type's ability descriptions, not just the three the
        ' enemy used.
        ChickenSpecial1(getChickenCount) = GetChickenAbilityDescription(ChickenTypeEnemy, 1)
        ChickenSpecial2(getChickenCount) = GetChickenAbilityDescription(ChickenTypeEnemy, 2)
        ChickenSpecial3(getChickenCount) = GetChickenAbilityDescription(ChickenTypeEnemy, 3)
        ChickenSpecial4(getChickenCount) = GetChickenAbilityDescription(ChickenTypeEnemy, 4)
        ChickenSpecial5(getChickenCount) = GetChickenAbilityDescription(ChickenTypeEnemy, 5)
        ChickenSpecial6(getChickenCount) = GetChickenAbilityDescription(ChickenTypeEnemy, 6)
        ChickenName(getChickenCount) = ChickenEnemyName
        ChickenType(getChickenCount) = ChickenTypeEnemy
        ' Experience starts at the threshold for the chicken's current rank, and the next-level
        ' target is the threshold for rank + 1.
        ChickenExperience(getChickenCount) = getExpNext(ChickenRankEnemy)
        ChickenExperienceNext(getChickenCount) = getExpNext(ChickenRankEnemy + 1)
        ChickenRank(getChickenCount) = ChickenRankEnemy
    End Sub

End Class

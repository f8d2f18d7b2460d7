''' <summary>
''' A pre-fight screen where the player steps through up to twelve chicken slots, reads the reward
''' and difficulty text for the current FightType, and starts or cancels a fight. The arrow handlers
''' move the local CHICKEN index, redraw through doCaptions and copy the index into the shared
''' CHICKENSELECTED. picChicken_Click, both cancel paths and doBattle all read CHICKENSELECTED.
''' doBattle builds the whole enemy in shared fields (gear, items, rank, stats, abilities), swaps
''' the music, and shows frmBattle modally. Afterwards it restores the song and disposes this form.
''' Cancelling instead sets oldLevel and canceledFight before disposing.
''' </summary>
Public Class frmTournamentScreen
    ''' <summary>
    ''' Index of the chicken slot currently shown, kept in 0 to 11 by the arrow handlers; a new form
    ''' starts it at 0 because Integer fields default to zero, so Load shows slot 0 first.
    ''' </summary>
    Dim CHICKEN As Integer

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        ' Same steps as the KeyCANCEL branch of the KeyDown handler, so the two must be changed
        ' together; oldLevel and canceledFight are both set before Dispose, so they are already in
        ' place once the form is gone.
        oldLevel = ChickenRank(CHICKENSELECTED)
        canceledFight = True
        Me.Dispose()
    End Sub
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            'The WS_EX_COMPOSITED style causes paint to go to child controls
            Dim cp As CreateParams = MyBase.CreateParams
            ' The composited bit is ORed into the base class's extended style, so every style the
            ' base already set is kept; the property is read when the window handle is created.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub frmTournamentScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These flags, applied by UpdateStyles, make the form paint in one double-buffered pass,
        ' which works with the composited style above to cut flicker.
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.CacheText, True)
        UpdateStyles()

        ' The file is opened by a path relative to the working directory, so a missing file throws
        ' here and the rest of Load does not run.
        Panel1.BackgroundImage = New Bitmap("background.jpg")
        ' The handler is bound to this Bitmap instance now, so it still frees this bitmap when the
        ' form is disposed even if BackgroundImage is reassigned later.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose
        ' picChicken gets the same Bitmap object, not a copy, so the single Disposed handler above
        ' frees the image for both controls.
        picChicken.BackgroundImage = Panel1.BackgroundImage

        ' The arena picture is chosen by BATTLEARENA's numeric text, for example 3 loads
        ' Graphics/Backgrounds/3.bmp; like the background, it is freed through the Disposed event.
        picArea.Image = New Bitmap("Graphics/Backgrounds/" & BATTLEARENA.ToString & ".bmp")
        AddHandler Disposed, AddressOf picArea.Image.Dispose

        ' load the icons for the tiles
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        ' The arrow images are shared with GraphicsForm and get no Disposed handler here, unlike
        ' the two bitmaps loaded from files above.
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image


        'load initial chicken
        If ChickenRank(CHICKEN) <> 0 Then
            ' A rank of 0 marks an empty slot everywhere in this form; for an occupied slot the
            ' image list is indexed by the chicken's type.
            picChicken.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            ' On an empty slot lblName keeps its designer text here, whereas doCaptions clears it.
            picChicken.Image = GraphicsForm.picNone.Image
        End If

        ' Matches CHICKEN's starting value of 0, so OK, Enter and the status picture act on the
        ' chicken shown until an arrow is clicked.
        CHICKENSELECTED = 0


        ' FightType only changes the captions here; a value outside 0 to 12 leaves the designer
        ' text showing, and doBattle may still rewrite FightType later.
        Select Case FightType
            Case 0
                ' Crossroads Tournament
                lblExp.Text = "Experience Earned:  1 Point"
                lblDifficulty.Text = "Difficulty:  Very Easy"
                lblCash.Text = "Cash Earned:  3 Rubies"
                lblDescription.Text = "The Crossroads Tournament is your starting point.  There are no chickens to find here but its the place to begin your journey throughout the world.  Practice, get familiar with the tournament, and move on when you feel ready."
                lblName2.Text = "Crossroads Tournament"
            Case 1
                ' Desert Tournament
                lblExp.Text = "Experience Earned:  3 Points"
                lblDifficulty.Text = "Difficulty:  Easy"
                lblCash.Text = "Cash Earned:  6 Rubies"
                lblDescription.Text = "Everybody needs to start somewhere and the Desert Tournament is the place for trainers who are serious about starting their career.  Earth chickens can be found if you look hard enough.  The opponents a little tougher but practice and you can beat anybody!"
                lblName2.Text = "Desert Tournament"
            Case 2
                ' Rivers Tournament
                lblExp.Text = "Experience Earned:  5 Points"
                lblDifficulty.Text = "Difficulty:  Easy to Medium"
                lblCash.Text = "Cash Earned:  12 Rubies"
                lblDescription.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
                lblName2.Text = "River Tournament"
            Case 3
                ' Plains Tournament
                lblExp.Text = "Experience Earned:  10 Points"
                lblDifficulty.Text = "Difficulty:  Medium"
                lblCash.Text = "Cash Earned:  20 Rubies"
                lblDescription.Text = "The Plains Tournament is where it all begins.  The beginners have been separated and the true fighters have begun their journey.  Can you prove worthy or will you be destroyed by the talents of the other opponents."
                lblName2.Text = "Plains Tournament"
            Case 4
                ' Arctic Tournament
                lblExp.Text = "Experience Earned:  20 Points"
                lblDifficulty.Text = "Difficulty:  Medium"
                lblCash.Text = "Cash Earned:  30 Rubies"
                lblDescription.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
                lblName2.Text = "Arctic Tournament"
            Case 5
                ' Islands Tournament
                lblExp.Text = "Experience Earned:  30 Points"
                lblDifficulty.Text = "Difficulty:  Medium to Hard"
                lblCash.Text = "Cash Earned:  45 Rubies"
                lblDescription.Text = "For many trainers the Islands Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
                lblName2.Text = "Islands Tournament"
            Case 6
                ' Forest Tournament
                lblExp.Text = "Experience Earned:  50 Points"
                lblDifficulty.Text = "Difficulty:  Hard"
                lblCash.Text = "Cash Earned:  60 Rubies"
                lblDescription.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
                lblName2.Text = "Forest Tournament"
            Case 7
                ' Mines Tournament
                lblExp.Text = "Experience Earned:  75 Points"
                lblDifficulty.Text = "Difficulty:  Very Hard"
                lblCash.Text = "Cash Earned:  90 Rubies"
                lblDescription.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
                lblName2.Text = "Mines Tournament"
            Case 8
                ' Swamp Tournament
                lblExp.Text = "Experience Earned:  100 Points"
                lblDifficulty.Text = "Difficulty:  Very Hard"
                lblCash.Text = "Cash Earned:  125 Rubies"
                lblDescription.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
                lblName2.Text = "Swamp Tournament"
            Case 9
                ' Mountains Tournament
                lblExp.Text = "Experience Earned:  120 Points"
                lblDifficulty.Text = "Difficulty:  Extremely Difficult"
                lblCash.Text = "Cash Earned:  150 Rubies"
                lblDescription.Text = "Deep inside the mountains lay home to the Mountains Tournament.  Any trainer that is able to climb the mountains and still have a chicken alive is a force to reckon with."
                lblName2.Text = "Mountains Tournament"
            Case 10
                ' Volcano Tournament
                lblExp.Text = "Experience Earned:  150 Points"
                lblDifficulty.Text = "Difficulty:  Impossible"
                lblCash.Text = "Cash Earned:  200 Rubies"
                lblDescription.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
                lblName2.Text = "Volcano Tournament"
            Case 11
                ' Castle Tournament
                lblExp.Text = "Experience Earned:  200 Points"
                lblDifficulty.Text = "Difficulty:  Godlike"
                lblCash.Text = "Cash Earned:  300 Rubies"
                lblDescription.Text = "This is where it all ends.  Few are able to compete, let alone reach, this tournament.  Defeat the King and his chicken and the tournament is yours!"
                lblName2.Text = "Castle Tournament"
            Case 12
                ' Islands Tournament Medal
                lblExp.Text = "Experience Earned:  300 Points"
                lblDifficulty.Text = "Difficulty:  ???"
                lblCash.Text = "Cash Earned:  450 Rubies"
                lblDescription.Text = "Earn the first medal by beating the tournament leader.  The match will be difficult but the rewards will be great."
                lblName2.Text = "Islands Tournament (Medal)"
        End Select

    End Sub

    Private Sub lblOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOK.Click
        doBattle()
    End Sub

    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click

        ' When getChickenCount returns 0 the arrows do nothing, so CHICKEN and CHICKENSELECTED
        ' stay unchanged.
        If getChickenCount() = 0 Then Exit Sub

        CHICKEN = CHICKEN - 1
        ' Stepping left from slot 0 wraps to slot 11, the last of the twelve slots.
        If CHICKEN = -1 Then CHICKEN = 11
        ' Landing on an empty slot jumps to getChickenCount() - 1, which picks the last owned
        ' chicken only if owned chickens fill the low slots; for example, with slots 0 to 2
        ' filled, left from 0 wraps to empty slot 11 and lands on 2.
        If ChickenRank(CHICKEN) = 0 Then CHICKEN = getChickenCount() - 1

        ' Keeps the index from going negative before it is used to index the chicken arrays.
        If CHICKEN < 0 Then CHICKEN = 0

        ' doCaptions draws from CHICKEN, so it runs first; the chicken shown then also becomes the
        ' selected one, with no separate confirm step.
        doCaptions()

        ' auto select this chicken
        CHICKENSELECTED = CHICKEN
    End Sub

    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click


        If getChickenCount() = 0 Then Exit Sub

        CHICKEN = CHICKEN + 1

        ' Stepping right past slot 11 wraps back to slot 0.
        If CHICKEN = 12 Then CHICKEN = 0
        ' Any empty slot also returns to 0; for example, with slots 0 to 2 filled, right from 2
        ' hits empty slot 3 and goes back to 0.
        If ChickenRank(CHICKEN) = 0 Then CHICKEN = 0

        doCaptions()

        CHICKENSELECTED = CHICKEN
    End Sub

    ''' <summary>
    ''' Redraws the picture and name from CHICKEN, not CHICKENSELECTED, and clears the name on an
    ''' empty slot so the previous chicken's name is not left showing.
    ''' </summary>
    Private Sub doCaptions()

        If ChickenRank(CHICKEN) <> 0 Then
            picChicken.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            picChicken.Image = GraphicsForm.picNone.Image
            lblName.Text = ""
        End If

    End Sub

    Private Sub picChicken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken.Click
        ' The status dialog opens only for an occupied selected slot; it is shown modally and
        ' disposed as soon as it closes.
        If ChickenRank(CHICKENSELECTED) = 0 Then Exit Sub
        Dim frm As New frmChickenStatus
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub frmTournamentScreen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' cancel
        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then
            ' Cancel by key works like the Label14 click: record the rank, flag the fight as
            ' cancelled, then dispose.
            oldLevel = ChickenRank(CHICKENSELECTED)
            canceledFight = True
            Me.Dispose()
            ' ok/enter
        ElseIf Convert.ToInt32(e.KeyCode) = KeySELECT Then
            ' The select key starts the same doBattle path as the OK label; key codes are compared
            ' as integers against KeyCANCEL and KeySELECT.
            doBattle()
        End If

    End Sub

    Private Sub doBattle()

        ' An empty selected slot is ignored with no message, so nothing below runs and no shared
        ' field changes.
        If ChickenRank(CHICKENSELECTED) = 0 Then Exit Sub

        'do not allow battle if chicken's hp = 0
        If ChickenHp(CHICKENSELECTED) = 0 Then
            ' A chicken with 0 HP cannot fight; the message is shown before any enemy or opponent
            ' field has been written.
            MsgBox("This chicken is dead!  You have to visit the zoo to revive it!")
            Exit Sub
        End If

        ' get the opponents names
        getOpponentNAMES()

        ' get the name of the opponent
        ChickenEnemyName = getRandomChickenName()

        ' store current level, since this will go up after battle is over,
        ' we need to know how much went up.
        oldLevel = ChickenRank(CHICKENSELECTED)

        ' get the enemy's chicken type
        ChickenTypeEnemy = RAND(0, 5)

        'If the fight type is the final gig then
        ' have a probability that the enemy chicken is the medal carrier chicken
        Select Case FightType
            ' FightType itself is overwritten, so the second Select Case builds the medal fight,
            ' and FightType stays changed after this method returns.
            Case 11
                ' The chance applies only while Medals(2) is 0, and then only when RAND(1, 100)
                ' returns 1.
                If Medals(2) = 0 Then
                    'have a chance to fight the medal chicken
                    If RAND(1, 100) = 1 Then
                        FightType = 14
                    End If
                End If
            ' Fight types 3, 4 and 5 can turn into fight 12, gated by Medals(0).
            Case 3, 4, 5
                If Medals(0) = 0 Then
                    If RAND(1, 100) = 1 Then
                        FightType = 12
                    End If
                End If

            ' Fight types 7 and 10 can turn into fight 13, gated by Medals(1).
            Case 7, 10
                If Medals(1) = 0 Then
                    If RAND(1, 100) = 1 Then
                        FightType = 13
                    End If
                End If
        End Select


        ' Sets gear, the three item slots and the rank from the possibly rewritten FightType;
        ' cases 4 to 11 use identical values, and a value with no case leaves the previous enemy
        ' values in place.
        Select Case FightType
            Case 0  'beginner
                ChickenWeaponEnemy = 0
                ChickenArmorEnemy = 0
                ChickenHelmetEnemy = 0

                ChickenItemsEnemy(0) = 0
                ChickenItemsEnemy(1) = 0
                ChickenItemsEnemy(2) = 0

                ChickenRankEnemy = 1
            Case 1 'easy
                ChickenWeaponEnemy = 1
                ChickenArmorEnemy = 1
                ChickenHelmetEnemy = 0

                ChickenItemsEnemy(0) = 0
                ChickenItemsEnemy(1) = 0
                ChickenItemsEnemy(2) = 0

                ' Rank comes from RAND(2, 4); the stat loop below grows with this rank.
                ChickenRankEnemy = RAND(2, 4)
            Case 2 'easy-med
                ChickenWeaponEnemy = 1
                ChickenArmorEnemy = 1
                ChickenHelmetEnemy = 1

                ChickenItemsEnemy(0) = 0
                ChickenItemsEnemy(1) = 1
                ChickenItemsEnemy(2) = 1

                ChickenRankEnemy = RAND(3, 5)
            Case 3  'med
                ChickenWeaponEnemy = 2
                ChickenArmorEnemy = 1
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 1
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 2

                ChickenRankEnemy = RAND(5, 8)

            Case 4  'med-hard
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

            Case 5  'hard
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

            Case 6  'very hard
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

            Case 7  'extremely hard
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

            Case 8  'Impossible
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

            Case 9  'godlike
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

            Case 10 'very very hard
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

            Case 11 'boss
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)


            Case 12 'GET MEDAL #1 - MIMI
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

                ' In fight 12 this second block overwrites the first, so the values that take
                ' effect are item slot 1 = 3 and rank 20, and the RAND(12, 15) result above is
                ' thrown away.
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 3
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = 20
                ChickenEnemyName = "Mimi"
                EnemyName = "Hilary"
                PictureEnemy = 11
                ' A fixed name, trainer, picture and type override the random name and the RAND(0,
                ' 5) type picked before the Select.
                ChickenTypeEnemy = 5 'nothing but the best

            Case 13 'GET MEDAL #2 - NEMO
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

                ChickenEnemyName = "Nemo"
                EnemyName = "Issa"
                PictureEnemy = 12
                ChickenTypeEnemy = 7 'nothing but the best

            Case 14 'FINAL BOSS
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 3
                ChickenHelmetEnemy = 3

                ChickenItemsEnemy(0) = 4
                ChickenItemsEnemy(1) = 10
                ChickenItemsEnemy(2) = 10

                ' With a fixed rank of 50 the stat loop below adds each per-rank gain 49 times.
                ChickenRankEnemy = 50
                ChickenEnemyName = "Nemo"
                EnemyName = "Issa"
                PictureEnemy = 12
                ChickenTypeEnemy = 7 'nothing but the best

            ' The random override above only produces 12, 13 or 14, so this case runs only if
            ' FightType already held 15 on entry.
            Case 15
                ChickenWeaponEnemy = 3
                ChickenArmorEnemy = 2
                ChickenHelmetEnemy = 2

                ChickenItemsEnemy(0) = 3
                ChickenItemsEnemy(1) = 2
                ChickenItemsEnemy(2) = 3

                ChickenRankEnemy = RAND(12, 15)

                ChickenEnemyName = "Nemo"
                EnemyName = "Issa"
                PictureEnemy = 12
                ChickenTypeEnemy = 7

        End Select


        ' set the enemy chickens minimum stats
        setMinEnemyStats(ChickenTypeEnemy)

        ' set the enemy chicken stats according to their rank,
        ' loop through the enemy chicken's rank
        For i As Integer = 1 To ChickenRankEnemy - 1

            ' set the enemy chickens value
            ChickenPowerEnemy += getChickenStats(ChickenTypeEnemy, 2)
            ' The loop runs rank - 1 times, so rank 1 adds nothing and rank 13 adds 12 gains per
            ' stat; the column indices map to HP 0, MP 1, power 2, speed 3 and defense 4. It adds
            ' with +=, so setMinEnemyStats must run first, and setMaxEnemyStats runs afterwards.
            ChickenHpMaxEnemy += getChickenStats(ChickenTypeEnemy, 0)
            ChickenMpMaxEnemy += getChickenStats(ChickenTypeEnemy, 1)

            ChickenDefenseEnemy += getChickenStats(ChickenTypeEnemy, 4)
            ChickenSpeedEnemy += getChickenStats(ChickenTypeEnemy, 3)

        Next

        ' set the enemy chicken's maximum stats
        setMaxEnemyStats(ChickenTypeEnemy)

        ' Current HP and MP start full and must be set after setMaxEnemyStats so they equal the
        ' final maxima.
        ChickenHpEnemy = ChickenHpMaxEnemy
        ChickenMpEnemy = ChickenMpMaxEnemy

        ' set the enemy chicken abilities
        If ChickenTypeEnemy = 6 Then ' random

            ' set enemy chicken abilities
            ChickenSpecial1Enemy = getRandomAbility(1)
            ' Type 6 takes random abilities. Every other type uses ability slots 4 to 6 of the
            ' enemy's type.
            ChickenSpecial2Enemy = getRandomAbility(2)
            ChickenSpecial3Enemy = getRandomAbility(3)

        Else

            ' set enemy chicken abilities
            ChickenSpecial1Enemy = GetChickenAbilityDescription(ChickenTypeEnemy, 4)
            ' For non-random types the three abilities come from GetChickenAbilityDescription for
            ' that type.
            ChickenSpecial2Enemy = GetChickenAbilityDescription(ChickenTypeEnemy, 5)
            ChickenSpecial3Enemy = GetChickenAbilityDescription(ChickenTypeEnemy, 6)

        End If

        'Play the battle music
        OLDSONG = SONG
        ' OLDSONG is saved before SONG changes so the track can be restored after the fight; the
        ' battle track number comes from RAND(5, 11).
        SONG = RAND(5, 11)
        doMusic(SONG)

        ' ShowDialog blocks until the battle form closes, so the music restore and Dispose below
        ' run only after the fight ends.
        Dim frm As New frmBattle
        frm.ShowDialog()
        frm.Dispose()

        'Restore the music once you are back done
        SONG = OLDSONG
        ' The saved track is played again before this screen closes.
        doMusic(SONG)

        'Exit the screen and go back to the arena waiting for another fight.
        Me.Dispose()

    End Sub

End Class

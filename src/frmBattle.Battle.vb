''' <summary>
''' The battle's turns: both speed bars fill by their chicken's speed, the player's full bar unlocks
''' the commands lbl1 to lbl5 (Attack, Defend, Skill, Item, Forfeit), the computer enemy acts on its
''' own full bar, and the fight ends when a side's health reaches 0. Connected (ISCONNECTED), the
''' other side's bar and actions come in the ^ messages read by tmrKeepAlive_Tick, and each own
''' action sends them.
''' </summary>
Partial Class frmBattle

    Private Sub frmBattle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim weaponNames() As String = {"None", "Leather", "Wooden", "Iron", "Mystic"}
        Dim armorNames() As String = {"None", "Leather", "Light", "Full", "Mystic"}

        imgBackground.BackgroundImage = New Bitmap("Graphics/Backgrounds/" & BATTLEARENA.ToString & ".bmp")

        ' Trainers: the computer's faces are ImageFaces, a connected player's is a hero face.
        imgHero.Image = GraphicsForm.ImageHeroFaces.Images(HEROID)
        lblName.Text = HERONAME
        If ISCONNECTED = True Then
            imgHero2.Image = GraphicsForm.ImageHeroFaces.Images(PictureEnemy)
        Else
            imgHero2.Image = GraphicsForm.ImageFaces.Images(PictureEnemy)
        End If
        lblName2.Text = EnemyName

        ' A Rainbow chicken is granted random abilities for this battle only; closeBattle puts its
        ' own back.
        oldAbilities(0) = ChickenSpecial4(CHICKENSELECTED)
        oldAbilities(1) = ChickenSpecial5(CHICKENSELECTED)
        oldAbilities(2) = ChickenSpecial6(CHICKENSELECTED)
        If ChickenType(CHICKENSELECTED) = 6 Then
            ChickenSpecial4(CHICKENSELECTED) = getRandomAbility(1)
            ChickenSpecial5(CHICKENSELECTED) = getRandomAbility(2)
            ChickenSpecial6(CHICKENSELECTED) = getRandomAbility(3)
        End If

        ' Chickens and their stats
        picChicken1.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKENSELECTED))
        picChicken2.Image = GraphicsForm.ImageChicken.Images(ChickenTypeEnemy)
        picChicken3.Visible = False
        picChicken4.Visible = False
        lblChickenName1.Text = ChickenName(CHICKENSELECTED)
        lblChickenName2.Text = ChickenEnemyName
        lblRank.Text = "Rank: " & ChickenRank(CHICKENSELECTED)
        lblRank2.Text = "Rank: " & ChickenRankEnemy
        lblPower1.Text = "Power: " & ChickenPower(CHICKENSELECTED)
        lblPower2.Text = "Power: " & ChickenPowerEnemy
        lblDefense1.Text = "Defense: " & ChickenDefense(CHICKENSELECTED)
        lblDefense2.Text = "Defense: " & ChickenDefenseEnemy
        ' The hit chances of chickenAttack's rule.
        lblHit1.Text = "Hit %: " & (50 + Int(ChickenPower(CHICKENSELECTED) / 5) - Int(ChickenDefenseEnemy / 5))
        lblHit2.Text = "Hit %: " & (50 + Int(ChickenPowerEnemy / 5) - Int(ChickenDefense(CHICKENSELECTED) / 5))

        ' Equipment: level 0 is none, level n shows image n - 1.
        lblWeapon1.Text = weaponNames(ChickenWeapon(CHICKENSELECTED))
        lblArmor1.Text = armorNames(ChickenArmor(CHICKENSELECTED))
        lblWeapon2.Text = weaponNames(ChickenWeaponEnemy)
        lblArmor2.Text = armorNames(ChickenArmorEnemy)
        picWeapon1.Image = GraphicsForm.picNone.Image
        picArmor1.Image = GraphicsForm.picNone.Image
        picWeapon2.Image = GraphicsForm.picNone.Image
        picArmor2.Image = GraphicsForm.picNone.Image
        If ChickenWeapon(CHICKENSELECTED) <> 0 Then picWeapon1.Image = GraphicsForm.ImageClaw.Images(ChickenWeapon(CHICKENSELECTED) - 1)
        If ChickenArmor(CHICKENSELECTED) <> 0 Then picArmor1.Image = GraphicsForm.ImageArmor.Images(ChickenArmor(CHICKENSELECTED) - 1)
        If ChickenWeaponEnemy <> 0 Then picWeapon2.Image = GraphicsForm.ImageClaw.Images(ChickenWeaponEnemy - 1)
        If ChickenArmorEnemy <> 0 Then picArmor2.Image = GraphicsForm.ImageArmor.Images(ChickenArmorEnemy - 1)

        barBehaviorME.Value = 50
        If hasTrainerAbility("Command") Then barBehaviorME.Value = 60
        barBehaviorYOU.Value = 50
        barSpeedMe.Value = 0
        barSpeedYou.Value = 0
        lblAutoBattle.Visible = (EnableAutoBattle = 1)

        selectType = 0
        resetCommandCaptions()
        highlightCommand(0)
        doLabelCaptions()
        showTalking(HERONAME + " and " + ChickenName(CHICKENSELECTED) + " versus " + EnemyName + " and " + ChickenEnemyName + "!")

        ' The faster the chicken, the faster its bar fills: speed 10 fills a step every 100 ms.
        tmrSpeed1.Interval = CInt(2000 / (10 + ChickenSpeed(CHICKENSELECTED)))
        tmrSpeed2.Interval = CInt(2000 / (10 + ChickenSpeedEnemy))
        ' The trainer's Haste fills the bar 10% faster, as the Haste skill does.
        If hasTrainerAbility("Haste") Then useSkillEffect("Haste", 1)
        tmrSpeed1.Enabled = True
        tmrSpeed2.Enabled = True
        tmrKeepAlive.Enabled = ISCONNECTED
    End Sub

    ''' <summary>
    ''' The battle's narration line. It is also called from the network receive loop, so it sends
    ''' nothing.
    ''' </summary>
    Private Sub showTalking(ByVal text As String)
        LatestTalkString = text
        txtText.Text = text
    End Sub

    ''' <summary>
    ''' Shows a hit on the enemy's chicken: its damage rises over it.
    ''' </summary>
    Private Sub showDamage2(ByVal amount As Integer)
        lblDamage2.Text = "-" + CStr(amount)
        lblDamage2.Left = picChicken2.Left
        lblDamage2.Top = picChicken2.Top - 20
        lblDamage2.Visible = True
        tmrDamage2.Enabled = True
    End Sub

    ''' <summary>
    ''' The enemy's hit on the player's chicken: lowers its health (not below 0, as the ^T message
    ''' does) and shows the damage over it.
    ''' </summary>
    Private Sub doDamage2(ByVal amount As Integer)
        If amount < 0 Then amount = 0
        If ChickenHp(CHICKENSELECTED) - amount < 0 Then
            ChickenHp(CHICKENSELECTED) = 0
        Else
            ChickenHp(CHICKENSELECTED) = ChickenHp(CHICKENSELECTED) - amount
        End If

        lblDamage1.Text = "-" + CStr(amount)
        lblDamage1.Left = picChicken1.Left
        lblDamage1.Top = picChicken1.Top - 20
        lblDamage1.Visible = True
        tmrDamage1.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows both sides' health, skill, behavior and speed from the globals (the bars clamped to
    ''' their range) and ends the battle once a side's health reaches 0: the player's chicken then
    ''' stays at exactly 0.
    ''' </summary>
    Private Sub doLabelCaptions()
        barHealthMe.Maximum = Math.Max(1, ChickenHpMax(CHICKENSELECTED))
        barHealthMe.Value = Math.Max(0, Math.Min(barHealthMe.Maximum, ChickenHp(CHICKENSELECTED)))
        barSkillMe.Maximum = Math.Max(1, ChickenMpMax(CHICKENSELECTED))
        barSkillMe.Value = Math.Max(0, Math.Min(barSkillMe.Maximum, ChickenMp(CHICKENSELECTED)))
        barHealthYou.Maximum = Math.Max(1, ChickenHpMaxEnemy)
        barHealthYou.Value = Math.Max(0, Math.Min(barHealthYou.Maximum, ChickenHpEnemy))
        barSkillYou.Maximum = Math.Max(1, ChickenMpMaxEnemy)
        barSkillYou.Value = Math.Max(0, Math.Min(barSkillYou.Maximum, ChickenMpEnemy))

        lblHealth1.Text = CStr(ChickenHp(CHICKENSELECTED))
        lblSkill1.Text = CStr(ChickenMp(CHICKENSELECTED))
        lblBehavior1.Text = CStr(barBehaviorME.Value)
        lblSpeed1.Text = CStr(ChickenSpeed(CHICKENSELECTED))
        lblHealth2.Text = CStr(ChickenHpEnemy)
        lblSkill2.Text = CStr(ChickenMpEnemy)
        lblBehavior2.Text = CStr(barBehaviorYOU.Value)
        lblSpeed2.Text = CStr(ChickenSpeedEnemy)

        If tmrHeroDead.Enabled = True Or tmrEnemyDead.Enabled = True Then Exit Sub

        If ChickenHp(CHICKENSELECTED) <= 0 Then
            ChickenHp(CHICKENSELECTED) = 0
            tmrSpeed1.Enabled = False
            tmrSpeed2.Enabled = False
            showTalking(ChickenName(CHICKENSELECTED) + " has been defeated!")
            tmrHeroDead.Enabled = True
        ElseIf ChickenHpEnemy <= 0 Then
            tmrSpeed1.Enabled = False
            tmrSpeed2.Enabled = False
            showTalking(ChickenName(CHICKENSELECTED) + " has won the battle!")
            tmrEnemyDead.Enabled = True
        End If
    End Sub

    Private Sub tmrSpeed1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSpeed1.Tick
        barSpeedMe.Value = Math.Min(barSpeedMe.Maximum, barSpeedMe.Value + 1)
        If ISCONNECTED = True Then sendData("^Q" + CStr(barSpeedMe.Value))
        If barSpeedMe.Value < barSpeedMe.Maximum Then Exit Sub

        ' Full: the commands unlock (the MouseMove handlers wait on this timer) and a defend ends.
        tmrSpeed1.Enabled = False
        DEFENDENABLED1 = False
        highlightCommand(1)

        If EnableAutoBattle = 1 Then doCommand(1)
    End Sub

    Private Sub tmrSpeed2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSpeed2.Tick
        ' Connected, the other player's bar and actions come in messages: this only shows them.
        If ISCONNECTED = True Then doLabelCaptions() : Exit Sub

        barSpeedYou.Value = Math.Min(barSpeedYou.Maximum, barSpeedYou.Value + 1)
        If barSpeedYou.Value < barSpeedYou.Maximum Then Exit Sub

        enemyTurn()
        barSpeedYou.Value = 0
        doLabelCaptions()
    End Sub

    ''' <summary>
    ''' The computer enemy's turn: a Berry or Seed when its health is down to a third, sometimes one
    ''' of its damage skills or of the skills useSkillEffect gives when it has the points, otherwise
    ''' an attack by chickenAttack's hit rule turned round. The trainer's Nature takes 1 off each
    ''' damage skill, Protect adds 1 to the defense of the hit roll.
    ''' </summary>
    Private Sub enemyTurn()
        Dim skill As String = Choose(RAND(1, 3), ChickenSpecial1Enemy, ChickenSpecial2Enemy, ChickenSpecial3Enemy)
        Dim increase As Byte
        Dim hpGain, mpGain As Integer
        Dim defense As Integer = ChickenDefense(CHICKENSELECTED)

        DEFENDENABLED2 = False

        If ChickenHpEnemy <= ChickenHpMaxEnemy \ 3 And ChickenItemsEnemy(2) > 0 Then
            ChickenItemsEnemy(2) -= 1
            getItemGain(2, ChickenHpMaxEnemy, ChickenMpMaxEnemy, hpGain, mpGain)
            ChickenHpEnemy = Math.Min(ChickenHpMaxEnemy, ChickenHpEnemy + hpGain)
            showTalking(ChickenEnemyName + " has used a Berry!")
        ElseIf ChickenHpEnemy <= ChickenHpMaxEnemy \ 3 And ChickenItemsEnemy(0) > 0 Then
            ChickenItemsEnemy(0) -= 1
            getItemGain(0, ChickenHpMaxEnemy, ChickenMpMaxEnemy, hpGain, mpGain)
            ChickenHpEnemy = Math.Min(ChickenHpMaxEnemy, ChickenHpEnemy + hpGain)
            showTalking(ChickenEnemyName + " has used a Seed!")
        ElseIf getSkillDamage(skill) > 0 And ChickenMpEnemy >= getSkillCost(skill) And RAND(1, 3) = 1 Then
            ChickenMpEnemy -= getSkillCost(skill)
            animationTypeYou = skill
            doSpellAnimation2()
            showBlood(2)
            If SPECIALABILITY1 <> 2 Then doDamage2(getSkillDamage(skill) - If(hasTrainerAbility("Nature"), 1, 0))
            showTalking(ChickenEnemyName + " has used " + Split(getSkillText(skill), " - ")(0) + "!")
        ElseIf getSkillDamage(skill) = 0 And ChickenMpEnemy >= getSkillCost(skill) And RAND(1, 3) = 1 AndAlso useSkillEffect(skill, 2) Then
            ChickenMpEnemy -= getSkillCost(skill)
            numTurns2 = 0
            showTalking(ChickenEnemyName + " has used " + Split(getSkillText(skill), " - ")(0) + "!")
        Else
            If SPECIALABILITY1 = 1 Then increase = 15
            If SPECIALABILITY1 = 3 Then increase = 25       'DODGE
            If hasTrainerAbility("Protect") Then defense += 1

            If (50 + (Int(ChickenPowerEnemy / 5)) - (Int(defense / 5))) >= RAND(1, 100) + increase Then
                doAttack2()
                PlayPunchSound()

                If SPECIALABILITY1 = 6 Then doAttack1() 'COUNTER
            Else
                PlayMissSound()
                showTalking(ChickenEnemyName + " has missed!")
            End If
        End If
    End Sub

    Private Sub lbl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl1.Click
        doCommand(1)
    End Sub

    Private Sub lbl2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl2.Click
        doCommand(2)
    End Sub

    Private Sub lbl3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl3.Click
        doCommand(3)
    End Sub

    Private Sub lbl4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl4.Click
        doCommand(4)
    End Sub

    Private Sub lbl5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl5.Click
        doCommand(5)
    End Sub

    Private Sub frmBattle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KEY As Integer = CInt(e.KeyCode)

        ' KeyACTION turns the auto battle on and off.
        If KEY = KeyACTION Then
            If EnableAutoBattle = 1 Then EnableAutoBattle = 0 Else EnableAutoBattle = 1
            lblAutoBattle.Visible = (EnableAutoBattle = 1)
            ' Turned on while the player's turn waits, it takes that turn.
            If EnableAutoBattle = 1 And tmrSpeed1.Enabled = False Then selectType = 0 : doCommand(1)
            Exit Sub
        End If

        If tmrHeroDead.Enabled = True Or tmrEnemyDead.Enabled = True Or tmrSpeed1.Enabled = True Then Exit Sub

        Select Case KEY
            Case KeyMoveLEFT
                PlayClickSound()
                If selectTypeNumber <= 1 Then highlightCommand(5) Else highlightCommand(selectTypeNumber - 1)
            Case KeyMoveRIGHT
                PlayClickSound()
                If selectTypeNumber >= 5 Then highlightCommand(1) Else highlightCommand(selectTypeNumber + 1)
            Case KeySELECT
                doCommand(selectTypeNumber)
            Case KeyCANCEL
                selectType = 0
                resetCommandCaptions()
                highlightCommand(1)
        End Select
    End Sub

    ''' <summary>
    ''' Command n (1 to 5) of the menu on show: selectType 0 the commands, 1 the skills, 2 and 3
    ''' Items(0 to 3) and Items(4 to 7). Only on the player's turn.
    ''' </summary>
    Private Sub doCommand(ByVal n As Integer)
        If tmrHeroDead.Enabled = True Or tmrEnemyDead.Enabled = True Or tmrSpeed1.Enabled = True Then Exit Sub

        PlayClickSound()

        Select Case selectType
            Case 0
                Select Case n
                    Case 1
                        chickenAttack()
                        endTurn()
                    Case 2
                        DEFENDENABLED1 = True
                        showTalking(ChickenName(CHICKENSELECTED) + " is defending!")
                        If ISCONNECTED = True Then sendData("^YDefend")
                        endTurn()
                    Case 3
                        selectType = 1
                        setCommand(1, ChickenSpecial4(CHICKENSELECTED), GraphicsForm.ImageSpells.Images(15))
                        setCommand(2, ChickenSpecial5(CHICKENSELECTED), GraphicsForm.ImageSpells.Images(15))
                        setCommand(3, ChickenSpecial6(CHICKENSELECTED), GraphicsForm.ImageSpells.Images(15))
                        setCommand(4, "", Nothing)
                        setCommand(5, "Back", GraphicsForm.ImageSpells.Images(26))
                        highlightCommand(1)
                    Case 4
                        showItemCaptions(0)
                    Case 5
                        forfeit()
                End Select
            Case 1
                Select Case n
                    Case 1 : useSkill(ChickenSpecial4(CHICKENSELECTED))
                    Case 2 : useSkill(ChickenSpecial5(CHICKENSELECTED))
                    Case 3 : useSkill(ChickenSpecial6(CHICKENSELECTED))
                    Case 5
                        selectType = 0
                        resetCommandCaptions()
                        highlightCommand(3)
                End Select
            Case 2, 3
                If n <= 4 Then
                    useBattleItem((selectType - 2) * 4 + n - 1)
                ElseIf selectType = 2 Then
                    showItemCaptions(1)
                Else
                    selectType = 0
                    resetCommandCaptions()
                    highlightCommand(4)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Ends the player's turn: back to the commands, and the speed bar starts again.
    ''' </summary>
    Private Sub endTurn()
        selectType = 0
        resetCommandCaptions()
        highlightCommand(0)
        barSpeedMe.Value = 0
        tmrSpeed1.Enabled = True
        doLabelCaptions()
    End Sub

    Private Sub setCommand(ByVal n As Integer, ByVal caption As String, ByVal icon As Image)
        Dim labels() As Label = {lbl1, lbl2, lbl3, lbl4, lbl5}
        Dim pics() As PictureBox = {pic1, pic2, pic3, pic4, pic5}
        labels(n - 1).Text = caption
        pics(n - 1).Image = icon
    End Sub

    ''' <summary>
    ''' Marks command n as the MouseMove handlers do; 0 marks none.
    ''' </summary>
    Private Sub highlightCommand(ByVal n As Integer)
        Dim labels() As Label = {lbl1, lbl2, lbl3, lbl4, lbl5}
        For Each commandLabel As Label In labels
            commandLabel.ForeColor = Color.White
        Next
        If n > 0 Then labels(n - 1).ForeColor = Color.Crimson
        selectTypeNumber = n
    End Sub

    ''' <summary>
    ''' Page 0 shows Items(0 to 3), page 1 Items(4 to 7), each with the count left.
    ''' </summary>
    Private Sub showItemCaptions(ByVal page As Integer)
        Dim n As Integer
        selectType = page + 2
        For n = 1 To 4
            setCommand(n, Split(ItemNames(page * 4 + n - 1), " ")(0) + " " + CStr(Items(page * 4 + n - 1)), GraphicsForm.ImageItems.Images(ItemIcons(page * 4 + n - 1)))
        Next
        If page = 0 Then setCommand(5, "More", Nothing) Else setCommand(5, "Back", Nothing)
        highlightCommand(1)
    End Sub

    ''' <summary>
    ''' Uses Items(theItem) on the player's chicken by the one rule, useItem. With none left, or
    ''' for a Robotic chicken, the turn is not used.
    ''' </summary>
    Private Sub useBattleItem(ByVal theItem As Integer)
        If ChickenType(CHICKENSELECTED) = 7 Then
            showTalking("Robotic chickens cant use items!")
            Exit Sub
        End If
        If useItem(theItem, CHICKENSELECTED) = False Then
            showTalking("You do not have any " + ItemNames(theItem) + "!")
            Exit Sub
        End If

        PlayItemSound()
        showTalking(ChickenName(CHICKENSELECTED) + " has used a " + ItemNames(theItem) + "!")

        If ISCONNECTED = True Then
            sendData("^B" + CStr(ChickenHp(CHICKENSELECTED)))
            sendData("^C" + CStr(ChickenMp(CHICKENSELECTED)))
            Select Case theItem
                Case 0 : sendData("^W1")                                'SEED
                Case 2 : sendData("^W2")                                'BERRY
                Case 1 : sendData("^W3")                                'PROZAC
                Case Else : sendData("^Y" + ItemNames(theItem))
            End Select
        End If

        endTurn()
    End Sub

    ''' <summary>
    ''' The long text of a skill's short label, e.g. "Glacr" gives "Glacier - Very powerful attack
    ''' that does 10-20 damage.  Costs 10 skill points."; "" for an unknown label.
    ''' </summary>
    Private Function getSkillText(ByVal skill As String) As String
        Dim theType, theNumber As Integer
        For theType = 0 To 7
            For theNumber = 4 To 6
                If GetChickenAbilityDescription(theType, theNumber) = skill Then Return GetChickenAbilityDescription(theType, theNumber - 3)
            Next
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The skill points a skill's text states ("Costs 10 skill points.", "3 Skill points."); 0 when
    ''' it states none.
    ''' </summary>
    Private Function getSkillCost(ByVal skill As String) As Integer
        Dim text As String = getSkillText(skill)
        Dim words() As String = Split(Trim(Microsoft.VisualBasic.Left(text, InStr(LCase(text), " skill point"))), " ")
        Return CInt(Val(words(words.Length - 1)))
    End Function

    ''' <summary>
    ''' A damage skill's damage, in the range its text states; 0 for the other skills.
    ''' </summary>
    Private Function getSkillDamage(ByVal skill As String) As Integer
        Select Case skill
            Case "SBall" : Return RAND(2, 6)
            Case "Glacr" : Return RAND(10, 20)
            Case "Flood" : Return RAND(5, 10)
            Case "Bury" : Return RAND(5, 8)
            Case "Wind" : Return RAND(5, 12)
            Case "FBall" : Return RAND(2, 10)
            Case "Flare" : Return RAND(6, 20)
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' The player's chicken uses one of its skills, paying the skill points its text states, 10%
    ''' fewer with the trainer's Skill. With too few points the turn is not used.
    ''' </summary>
    Private Sub useSkill(ByVal skill As String)
        Dim skillName As String = Split(getSkillText(skill), " - ")(0)
        Dim cost As Integer = getSkillCost(skill)
        If hasTrainerAbility("Skill") Then cost = CInt(cost * 0.9)
        Dim damage As Integer = getSkillDamage(skill)
        Dim hpBefore As Integer = ChickenHpEnemy

        If ChickenMp(CHICKENSELECTED) < cost Then
            showTalking("Not enough skill points for " + skillName + "!")
            Exit Sub
        End If

        ChickenMp(CHICKENSELECTED) -= cost
        showTalking(ChickenName(CHICKENSELECTED) + " has used " + skillName + "!")
        If ISCONNECTED = True Then sendData("^C" + CStr(ChickenMp(CHICKENSELECTED))) : sendData("^Y" + skillName)

        numTurns1 = 0
        Select Case skill
            Case "SBall", "Glacr", "Flood", "Bury", "Wind", "FBall", "Flare"
                animationTypeMe = skill
                doSpellAnimation()
                showDamage2(damage)
                showBlood(1)
                PlayFireSound()
                If ISCONNECTED = True Then sendData("^X" + skill) : sendData("^U" + CStr(damage)) : sendData("^T" + CStr(damage))
                If SPECIALABILITY2 <> 2 Then ChickenHpEnemy = Math.Max(0, ChickenHpEnemy - damage)
            Case "Jump", "Sneak"                                ' always hit
                doAttack1()
                PlayPunchSound()
            Case "Frnzy"                                        ' two attacks
                chickenAttack()
                chickenAttack()
            Case "Drain"                                        ' 1/4 of the damage comes back as health
                doAttack1()
                PlayPunchSound()
                healChicken((hpBefore - ChickenHpEnemy) \ 4)
            Case Else
                useSkillEffect(skill, 1)
        End Select

        endTurn()
    End Sub

    ''' <summary>
    ''' The effect of a skill that does no damage, for the player's side (1) or the computer
    ''' enemy's (2): the side's skill flag (SPECIALABILITY1 or SPECIALABILITY2, cleared by
    ''' tmrSpecialAbility_Tick), its chicken hidden or its mirror image shown beside it, the speed
    ''' bars, its behavior or its health. False, doing nothing, for a skill with another effect.
    ''' </summary>
    Private Function useSkillEffect(ByVal skill As String, ByVal side As Integer) As Boolean
        Dim chicken As PictureBox = If(side = 1, picChicken1, picChicken2)
        Dim mirror As PictureBox = If(side = 1, picChicken3, picChicken4)
        Dim ownSpeed As Timer = If(side = 1, tmrSpeed1, tmrSpeed2)
        Dim otherSpeed As Timer = If(side = 1, tmrSpeed2, tmrSpeed1)
        Dim behavior As ProgressBar = If(side = 1, barBehaviorME, barBehaviorYOU)
        Dim flag As Integer

        Select Case skill
            Case "Regen"
                If side = 1 Then healChicken(RAND(3, 6)) Else ChickenHpEnemy = Math.Min(ChickenHpMaxEnemy, ChickenHpEnemy + RAND(3, 6))
            Case "Focus"
                behavior.Value = Math.Min(behavior.Maximum, behavior.Value + 10)
                If ISCONNECTED = True Then sendData("^V" + CStr(behavior.Value))
            Case "Dodge" : flag = 3
            Case "Cnter" : flag = 6
            Case "Might" : flag = 4                             'POWER HOUR
            Case "Protc" : flag = 5                             'PRIDE
            Case "Hide"
                flag = 2
                chicken.Visible = False
            Case "Mirror"
                flag = 2
                mirror.Image = chicken.Image
                mirror.Left = chicken.Left + If(side = 1, -40, 40)
                mirror.Top = chicken.Top
                mirror.Visible = True
            Case "Freez" : otherSpeed.Interval = CInt(otherSpeed.Interval * 1.1)
            Case "Haste" : ownSpeed.Interval = Math.Max(1, CInt(ownSpeed.Interval / 1.1))
            Case Else : Return False
        End Select

        If flag <> 0 And side = 1 Then SPECIALABILITY1 = flag
        If flag <> 0 And side = 2 Then SPECIALABILITY2 = flag
        Return True
    End Function

    Private Sub healChicken(ByVal amount As Integer)
        ChickenHp(CHICKENSELECTED) = Math.Min(ChickenHpMax(CHICKENSELECTED), ChickenHp(CHICKENSELECTED) + amount)
        If ISCONNECTED = True Then sendData("^B" + CStr(ChickenHp(CHICKENSELECTED)))
    End Sub

    ''' <summary>
    ''' Gives up the fight: a forfeit is counted and neither chicken's health changes.
    ''' </summary>
    Private Sub forfeit()
        tmrSpeed2.Enabled = False
        tmrKeepAlive.Enabled = False

        FORFIETS += 1
        chickenForfeits(CHICKENSELECTED) += 1

        If ISCONNECTED = True Then sendData("^Z") : setServerLog("Forfeited the match against " + EnemyName + " - YOU LOSE!")

        MsgBox("You have forfeited the match!")

        closeBattle()
    End Sub

    Private Sub tmrHeroDead_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrHeroDead.Tick
        tmrHeroDead.Enabled = False

        LOSSES += 1
        chickenLosses(CHICKENSELECTED) += 1
        If ISCONNECTED = True Then setServerLog("Lost the match against " + EnemyName + " - YOU LOSE!")

        closeBattle()
    End Sub

    ''' <summary>
    ''' A win. Tournament fights (FightType 0 to 12) pay the experience and cash frmTournamentScreen
    ''' shows for them, the medal fights 13 and 14 as 12 (10% more experience with the trainer's
    ''' Training, 20% more cash with Bribe); the level rises each time the experience
    ''' reaches ChickenExperienceNext, with one rank's growth as the arcade gives it.
    ''' </summary>
    Private Sub tmrEnemyDead_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrEnemyDead.Tick
        Dim expEarned() As Integer = {1, 3, 5, 10, 20, 30, 50, 75, 100, 120, 150, 200, 300}
        Dim cashEarned() As Integer = {3, 6, 12, 20, 30, 45, 60, 90, 125, 150, 200, 300, 450}
        Dim theType As Integer = ChickenType(CHICKENSELECTED)

        tmrEnemyDead.Enabled = False

        WINS += 1
        chickenWins(CHICKENSELECTED) += 1
        If ISCONNECTED = True Then setServerLog("Won the match against " + EnemyName + " - YOU WIN!")

        If FightType <= 14 Then
            ChickenExperience(CHICKENSELECTED) += CInt(expEarned(Math.Min(FightType, 12)) * If(hasTrainerAbility("Training"), 1.1, 1))
            CASH += CInt(cashEarned(Math.Min(FightType, 12)) * If(hasTrainerAbility("Bribe"), 1.2, 1))
            PlayCashSound()

            Do While ChickenExperienceNext(CHICKENSELECTED) > 0 And ChickenExperience(CHICKENSELECTED) >= ChickenExperienceNext(CHICKENSELECTED)
                ChickenRank(CHICKENSELECTED) += 1
                ChickenExperienceNext(CHICKENSELECTED) = getExpNext(ChickenRank(CHICKENSELECTED) + 1)
                ChickenPower(CHICKENSELECTED) += getChickenStats(theType, 2)
                ChickenHpMax(CHICKENSELECTED) += getChickenStats(theType, 0)
                ChickenMpMax(CHICKENSELECTED) += getChickenStats(theType, 1)
                ChickenDefense(CHICKENSELECTED) += getChickenStats(theType, 4)
                ChickenSpeed(CHICKENSELECTED) += getChickenStats(theType, 3)
                setMaxHeroStats(theType, CHICKENSELECTED)
            Loop
        End If

        If FightType >= 12 And FightType <= 14 Then Medals(FightType - 12) = 1

        closeBattle()
    End Sub

    Private Sub closeBattle()
        ChickenSpecial4(CHICKENSELECTED) = oldAbilities(0)
        ChickenSpecial5(CHICKENSELECTED) = oldAbilities(1)
        ChickenSpecial6(CHICKENSELECTED) = oldAbilities(2)

        Me.Dispose()
    End Sub

    Private Sub tmrAni2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAni2.Tick
        If animationYou = 3 Then
            tmrAni2.Enabled = False

            imgAttackYou.Visible = False
            imgAttackYou.Image = Nothing
            animationYou = 0
            Exit Sub
        End If

        showAnimationFrame(animationTypeYou, animationYou, imgAttackYou)

        animationYou = animationYou + 1
    End Sub

    Private Sub tmrDamage1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDamage1.Tick
        lblDamage1.Top = lblDamage1.Top - 2
        If lblDamage1.Top > picChicken1.Top - 36 Then Exit Sub

        tmrDamage1.Enabled = False
        lblDamage1.Visible = False
    End Sub

    Private Sub tmrDamage2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDamage2.Tick
        lblDamage2.Top = lblDamage2.Top - 2
        If lblDamage2.Top > picChicken2.Top - 36 Then Exit Sub

        tmrDamage2.Enabled = False
        lblDamage2.Visible = False
    End Sub

    ''' <summary>
    ''' Now and then the player's trainer calls out one of the Taunts; tmrTauntClean clears it.
    ''' </summary>
    Private Sub tmrTaunt_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTaunt.Tick
        If picCallout1.Visible = True Or RAND(1, 3) <> 1 Then Exit Sub

        lblTalk1.Text = Taunts(RAND(0, 49))
        lblTalk1.Visible = True
        picCallout1.Visible = True
        tmrTauntClean.Enabled = True
    End Sub

    Private Sub tmrTaunt2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTaunt2.Tick
        If picCallout2.Visible = True Or RAND(1, 3) <> 1 Then Exit Sub

        lblTalk2.Text = Taunts(RAND(0, 49))
        lblTalk2.Visible = True
        picCallout2.Visible = True
        tmrTauntClean2.Enabled = True
    End Sub

    Private Sub tmrTauntClean_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTauntClean.Tick
        tmrTauntClean.Enabled = False
        lblTalk1.Visible = False
        picCallout1.Visible = False
    End Sub

    Private Sub tmrTauntClean2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTauntClean2.Tick
        tmrTauntClean2.Enabled = False
        lblTalk2.Visible = False
        picCallout2.Visible = False
    End Sub

    ''' <summary>
    ''' The chickens pace to and fro on their side of the arena. ImageChickenWalking holds 8
    ''' pictures a type, laid out as the heroes' walk: up, right, left, down, 2 frames each.
    ''' </summary>
    Private Sub tmrChickenWalk1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrChickenWalk1.Tick
        If ChickenWalk1Direction = 0 Then picChicken1.Left += 2 Else picChicken1.Left -= 2
        If picChicken1.Left >= 344 Then ChickenWalk1Direction = 1
        If picChicken1.Left <= 280 Then ChickenWalk1Direction = 0

        picChicken1.Image = GraphicsForm.ImageChickenWalking.Images(ChickenType(CHICKENSELECTED) * 8 + 2 + ChickenWalk1Direction * 2 + (picChicken1.Left \ 8) Mod 2)
    End Sub

    Private Sub tmrChickenWalk2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrChickenWalk2.Tick
        If ChickenWalk2Direction = 0 Then picChicken2.Left += 2 Else picChicken2.Left -= 2
        If picChicken2.Left >= 494 Then ChickenWalk2Direction = 1
        If picChicken2.Left <= 430 Then ChickenWalk2Direction = 0

        picChicken2.Image = GraphicsForm.ImageChickenWalking.Images(ChickenTypeEnemy * 8 + 2 + ChickenWalk2Direction * 2 + (picChicken2.Left \ 8) Mod 2)
    End Sub

End Class

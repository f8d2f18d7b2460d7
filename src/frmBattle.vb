Partial Public Class frmBattle
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Marks a hit by placing one of 21 splash pictures over a chicken. whichOne = 2 uses
    ''' picChicken1, the side hit by doAttack2 and the ^U message. Any other value uses picChicken2,
    ''' which doAttack1 gets by passing 1.
    ''' </summary>
    Private Sub showBlood(ByVal whichOne As Byte)
        ' bloodCounter advances before use and wraps above 20, so the boxes are reused round
        ' robin. Starting from 0, the calls show PictureBox2 through PictureBox21, then
        ' PictureBox1, and so on. Nothing here hides them, so up to 21 splashes can be visible at
        ' once, and the oldest one is moved for the next hit.
        bloodCounter = bloodCounter + 1
        If bloodCounter > 20 Then bloodCounter = 0

        If whichOne = 2 Then
            Select Case bloodCounter
                Case 0 : PictureBox1.Visible = True : PictureBox1.Left = picChicken1.Left : PictureBox1.Top = picChicken1.Top
                Case 1 : PictureBox2.Visible = True : PictureBox2.Left = picChicken1.Left : PictureBox2.Top = picChicken1.Top
                Case 2 : PictureBox3.Visible = True : PictureBox3.Left = picChicken1.Left : PictureBox3.Top = picChicken1.Top
                Case 3 : PictureBox4.Visible = True : PictureBox4.Left = picChicken1.Left : PictureBox4.Top = picChicken1.Top
                Case 4 : PictureBox5.Visible = True : PictureBox5.Left = picChicken1.Left : PictureBox5.Top = picChicken1.Top
                Case 5 : PictureBox6.Visible = True : PictureBox6.Left = picChicken1.Left : PictureBox6.Top = picChicken1.Top
                Case 6 : PictureBox7.Visible = True : PictureBox7.Left = picChicken1.Left : PictureBox7.Top = picChicken1.Top
                Case 7 : PictureBox8.Visible = True : PictureBox8.Left = picChicken1.Left : PictureBox8.Top = picChicken1.Top
                Case 8 : PictureBox9.Visible = True : PictureBox9.Left = picChicken1.Left : PictureBox9.Top = picChicken1.Top
                Case 9 : PictureBox10.Visible = True : PictureBox10.Left = picChicken1.Left : PictureBox10.Top = picChicken1.Top
                Case 10 : PictureBox11.Visible = True : PictureBox11.Left = picChicken1.Left : PictureBox11.Top = picChicken1.Top
                Case 11 : PictureBox12.Visible = True : PictureBox12.Left = picChicken1.Left : PictureBox12.Top = picChicken1.Top
                Case 12 : PictureBox13.Visible = True : PictureBox13.Left = picChicken1.Left : PictureBox13.Top = picChicken1.Top
                Case 13 : PictureBox14.Visible = True : PictureBox14.Left = picChicken1.Left : PictureBox14.Top = picChicken1.Top
                Case 14 : PictureBox15.Visible = True : PictureBox15.Left = picChicken1.Left : PictureBox15.Top = picChicken1.Top
                Case 15 : PictureBox16.Visible = True : PictureBox16.Left = picChicken1.Left : PictureBox16.Top = picChicken1.Top
                Case 16 : PictureBox17.Visible = True : PictureBox17.Left = picChicken1.Left : PictureBox17.Top = picChicken1.Top
                Case 17 : PictureBox18.Visible = True : PictureBox18.Left = picChicken1.Left : PictureBox18.Top = picChicken1.Top
                Case 18 : PictureBox19.Visible = True : PictureBox19.Left = picChicken1.Left : PictureBox19.Top = picChicken1.Top
                Case 19 : PictureBox20.Visible = True : PictureBox20.Left = picChicken1.Left : PictureBox20.Top = picChicken1.Top
                Case 20 : PictureBox21.Visible = True : PictureBox21.Left = picChicken1.Left : PictureBox21.Top = picChicken1.Top
            End Select
        Else
            Select Case bloodCounter
                Case 0 : PictureBox1.Visible = True : PictureBox1.Left = picChicken2.Left : PictureBox1.Top = picChicken2.Top
                Case 1 : PictureBox2.Visible = True : PictureBox2.Left = picChicken2.Left : PictureBox2.Top = picChicken2.Top
                Case 2 : PictureBox3.Visible = True : PictureBox3.Left = picChicken2.Left : PictureBox3.Top = picChicken2.Top
                Case 3 : PictureBox4.Visible = True : PictureBox4.Left = picChicken2.Left : PictureBox4.Top = picChicken2.Top
                Case 4 : PictureBox5.Visible = True : PictureBox5.Left = picChicken2.Left : PictureBox5.Top = picChicken2.Top
                Case 5 : PictureBox6.Visible = True : PictureBox6.Left = picChicken2.Left : PictureBox6.Top = picChicken2.Top
                Case 6 : PictureBox7.Visible = True : PictureBox7.Left = picChicken2.Left : PictureBox7.Top = picChicken2.Top
                Case 7 : PictureBox8.Visible = True : PictureBox8.Left = picChicken2.Left : PictureBox8.Top = picChicken2.Top
                Case 8 : PictureBox9.Visible = True : PictureBox9.Left = picChicken2.Left : PictureBox9.Top = picChicken2.Top
                Case 9 : PictureBox10.Visible = True : PictureBox10.Left = picChicken2.Left : PictureBox10.Top = picChicken2.Top
                Case 10 : PictureBox11.Visible = True : PictureBox11.Left = picChicken2.Left : PictureBox11.Top = picChicken2.Top
                Case 11 : PictureBox12.Visible = True : PictureBox12.Left = picChicken2.Left : PictureBox12.Top = picChicken2.Top
                Case 12 : PictureBox13.Visible = True : PictureBox13.Left = picChicken2.Left : PictureBox13.Top = picChicken2.Top
                Case 13 : PictureBox14.Visible = True : PictureBox14.Left = picChicken2.Left : PictureBox14.Top = picChicken2.Top
                Case 14 : PictureBox15.Visible = True : PictureBox15.Left = picChicken2.Left : PictureBox15.Top = picChicken2.Top
                Case 15 : PictureBox16.Visible = True : PictureBox16.Left = picChicken2.Left : PictureBox16.Top = picChicken2.Top
                Case 16 : PictureBox17.Visible = True : PictureBox17.Left = picChicken2.Left : PictureBox17.Top = picChicken2.Top
                Case 17 : PictureBox18.Visible = True : PictureBox18.Left = picChicken2.Left : PictureBox18.Top = picChicken2.Top
                Case 18 : PictureBox19.Visible = True : PictureBox19.Left = picChicken2.Left : PictureBox19.Top = picChicken2.Top
                Case 19 : PictureBox20.Visible = True : PictureBox20.Left = picChicken2.Left : PictureBox20.Top = picChicken2.Top
                Case 20 : PictureBox21.Visible = True : PictureBox21.Left = picChicken2.Left : PictureBox21.Top = picChicken2.Top
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Starts the player's three-frame attack animation over the opponent's chicken (picChicken2).
    ''' tmrAni1_Tick picks the frames from animationTypeMe, so callers set that field before
    ''' calling.
    ''' </summary>
    Private Sub doSpellAnimation()
        ' Disabling before re-enabling restarts the timer interval. animationMe is not reset here,
        ' so a call during a running animation continues from the current frame count.
        tmrAni1.Enabled = False

        imgAttackMe.Left = picChicken2.Left
        imgAttackMe.Top = picChicken2.Top
        imgAttackMe.Visible = True

        tmrAni1.Enabled = True
    End Sub

    ''' <summary>
    ''' Mirror of doSpellAnimation for the opponent's attack: it is drawn over picChicken1 and uses
    ''' tmrAni2 and animationTypeYou.
    ''' </summary>
    Private Sub doSpellAnimation2()
        tmrAni2.Enabled = False

        imgAttackYou.Left = picChicken1.Left
        imgAttackYou.Top = picChicken1.Top
        imgAttackYou.Visible = True

        tmrAni2.Enabled = True
    End Sub

    ''' <summary>
    ''' Each tick shows frame animationMe and then advances it. The ticks that see 0, 1 and 2 draw
    ''' the three frames, and the tick that sees 3 ends the animation.
    ''' </summary>
    Private Sub tmrAni1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAni1.Tick
        If animationMe = 3 Then
            ' Stopping the timer, hiding and clearing the picture and resetting animationMe to 0
            ' leaves everything ready for the next doSpellAnimation call.
            tmrAni1.Enabled = False

            imgAttackMe.Visible = False
            imgAttackMe.Image = Nothing
            animationMe = 0
            Exit Sub
        End If

        showAnimationFrame(animationTypeMe, animationMe, imgAttackMe)

        animationMe = animationMe + 1
    End Sub

    ''' <summary>
    ''' Shows frame 0 to 2 of a skill's animation (skill1 to skill24, three for each) in target,
    ''' for either side.
    ''' </summary>
    Private Sub showAnimationFrame(ByVal animationType As String, ByVal frame As Integer, ByVal target As PictureBox)
        ' An unknown animationType, or a frame outside 0 to 2, matches no case and leaves target's
        ' current image in place.
        Select Case animationType
            Case "FBall"
                Select Case frame
                    Case 0 : target.Image = skill1.Image
                    Case 1 : target.Image = skill2.Image
                    Case 2 : target.Image = skill3.Image
                End Select
            Case "Glacr"
                Select Case frame
                    Case 0 : target.Image = skill4.Image
                    Case 1 : target.Image = skill5.Image
                    Case 2 : target.Image = skill6.Image
                End Select
            Case "SBall"
                Select Case frame
                    Case 0 : target.Image = skill7.Image
                    Case 1 : target.Image = skill8.Image
                    Case 2 : target.Image = skill9.Image
                End Select
            Case "Flood"
                Select Case frame
                    Case 0 : target.Image = skill10.Image
                    Case 1 : target.Image = skill11.Image
                    Case 2 : target.Image = skill12.Image
                End Select
            Case "Wind"
                Select Case frame
                    Case 0 : target.Image = skill13.Image
                    Case 1 : target.Image = skill14.Image
                    Case 2 : target.Image = skill15.Image
                End Select
            Case "Bury"
                Select Case frame
                    Case 0 : target.Image = skill16.Image
                    Case 1 : target.Image = skill17.Image
                    Case 2 : target.Image = skill18.Image
                End Select
            Case "Attack"
                Select Case frame
                    Case 0 : target.Image = skill19.Image
                    Case 1 : target.Image = skill20.Image
                    Case 2 : target.Image = skill21.Image
                End Select
            Case "Flare"
                Select Case frame
                    Case 0 : target.Image = skill22.Image
                    Case 1 : target.Image = skill23.Image
                    Case 2 : target.Image = skill24.Image
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Counts this timer's ticks while each side's special ability is non-zero, so an ability lasts
    ''' 30 ticks. The two sides use separate counters.
    ''' </summary>
    Private Sub tmrSpecialAbility_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSpecialAbility.Tick
        If SPECIALABILITY1 <> 0 Then
            numTurns1 = numTurns1 + 1
            ' On the 30th tick the ability is cleared and picChicken1 is shown again in place of
            ' picChicken3.
            If numTurns1 = 30 Then numTurns1 = 0 : SPECIALABILITY1 = 0 : picChicken1.Visible = True : picChicken3.Visible = False
        End If

        If SPECIALABILITY2 <> 0 Then
            numTurns2 = numTurns2 + 1
            ' Same expiry for the opponent: picChicken2 is shown again and picChicken4 is hidden.
            If numTurns2 = 30 Then numTurns2 = 0 : SPECIALABILITY2 = 0 : picChicken2.Visible = True : picChicken4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Restores the five command slots to the main menu, pairing each label with an icon taken by
    ''' index from GraphicsForm.ImageSpells.
    ''' </summary>
    Private Sub resetCommandCaptions()
        lbl1.Text = "Attack"
        pic1.Image = GraphicsForm.ImageSpells.Images(0)

        lbl2.Text = "Defend"
        pic2.Image = GraphicsForm.ImageSpells.Images(24)

        lbl3.Text = "Skill"
        pic3.Image = GraphicsForm.ImageSpells.Images(15)

        lbl4.Text = "Item"
        pic4.Image = GraphicsForm.ImageSpells.Images(19)

        lbl5.Text = "Forfeit"
        pic5.Image = GraphicsForm.ImageSpells.Images(26)
    End Sub

    ''' <summary>
    ''' Hovering a command highlights it and records its slot in selectTypeNumber; the values 1 to 5
    ''' match lbl1 to lbl5 in all five MouseMove handlers.
    ''' </summary>
    Private Sub lbl4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl4.MouseMove
        ' The menu is frozen while either death timer or tmrSpeed1 runs, so neither the highlight
        ' nor selectTypeNumber changes during those phases.
        If tmrHeroDead.Enabled = True Then Exit Sub
        If tmrEnemyDead.Enabled = True Then Exit Sub
        If tmrSpeed1.Enabled = True Then Exit Sub

        ' Resetting all five labels to white first leaves exactly one label crimson.
        lbl1.ForeColor = Color.White
        lbl2.ForeColor = Color.White
        lbl3.ForeColor = Color.White
        lbl4.ForeColor = Color.White
        lbl5.ForeColor = Color.White

        lbl4.ForeColor = Color.Crimson
        selectTypeNumber = 4
    End Sub

    Private Sub lbl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl1.MouseMove
        If tmrHeroDead.Enabled = True Then Exit Sub
        If tmrEnemyDead.Enabled = True Then Exit Sub
        If tmrSpeed1.Enabled = True Then Exit Sub

        lbl1.ForeColor = Color.White
        lbl2.ForeColor = Color.White
        lbl3.ForeColor = Color.White
        lbl4.ForeColor = Color.White
        lbl5.ForeColor = Color.White

        lbl1.ForeColor = Color.Crimson
        selectTypeNumber = 1
    End Sub

    Private Sub lbl2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl2.MouseMove
        If tmrHeroDead.Enabled = True Then Exit Sub
        If tmrEnemyDead.Enabled = True Then Exit Sub
        If tmrSpeed1.Enabled = True Then Exit Sub

        lbl1.ForeColor = Color.White
        lbl2.ForeColor = Color.White
        lbl3.ForeColor = Color.White
        lbl4.ForeColor = Color.White
        lbl5.ForeColor = Color.White

        lbl2.ForeColor = Color.Crimson
        selectTypeNumber = 2
    End Sub

    Private Sub lbl3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl3.MouseMove
        If tmrHeroDead.Enabled = True Then Exit Sub
        If tmrEnemyDead.Enabled = True Then Exit Sub
        If tmrSpeed1.Enabled = True Then Exit Sub

        lbl1.ForeColor = Color.White
        lbl2.ForeColor = Color.White
        lbl3.ForeColor = Color.White
        lbl4.ForeColor = Color.White
        lbl5.ForeColor = Color.White

        lbl3.ForeColor = Color.Crimson
        selectTypeNumber = 3
    End Sub

    Private Sub lbl5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl5.MouseMove
        If tmrHeroDead.Enabled = True Then Exit Sub
        If tmrEnemyDead.Enabled = True Then Exit Sub
        If tmrSpeed1.Enabled = True Then Exit Sub

        lbl1.ForeColor = Color.White
        lbl2.ForeColor = Color.White
        lbl3.ForeColor = Color.White
        lbl4.ForeColor = Color.White
        lbl5.ForeColor = Color.White

        lbl5.ForeColor = Color.Crimson
        selectTypeNumber = 5
    End Sub

    ''' <summary>
    ''' Resolves the opponent's hit on the player's chicken in order: animation, damage roll,
    ''' reductions, damage and talk line, then an optional heal for the opponent.
    ''' </summary>
    Private Sub doAttack2()
        animationTypeYou = "Attack"
        doSpellAnimation2()

        Dim damage As Integer
        ' Weapon tier sets the base roll. A tier outside 0 to 4 leaves damage at 0, which the
        ' floor below turns into 1.
        Select Case ChickenWeaponEnemy
            Case 0 : damage = 1
            Case 1 : damage = RAND(1, 4)
            Case 2 : damage = RAND(4, 8)
            Case 3 : damage = RAND(6, 12)
            Case 4 : damage = RAND(8, 15)
        End Select

        ' Armor then subtracts a flat amount. For example, weapon 3 rolling 9 against armor 2
        ' gives 7, Defend lowers it to 3, and PRIDE (SPECIALABILITY1 = 5) lowers it to 1.
        Select Case ChickenArmor(CHICKENSELECTED)
            Case 0 : damage -= 0
            Case 1 : damage -= 1
            Case 2 : damage -= 2
            Case 3 : damage -= 5
            Case 4 : damage -= 8
        End Select

        If DEFENDENABLED1 = True Then damage = damage - 4
        If SPECIALABILITY1 = 5 Then damage = damage - 2                                                       'PRIDE
        ' SPECIALABILITY2 = 4 adds the opponent's damage bonus; the same value is marked POWER
        ' HOUR in doAttack1.
        If SPECIALABILITY2 = 4 Then damage = damage + RAND(1, 6)

        ' Every hit that reaches this point deals at least 1, however large the reductions are.
        If damage < 1 Then damage = 1

        showBlood(2)

        ' SPECIALABILITY1 = 2 cancels the damage and the talk line, but the blood splash above is
        ' still shown.
        If SPECIALABILITY1 <> 2 Then
            doDamage2(damage)

            Select Case RAND(1, 5)
                Case 1 : showTalking("Wham!")
                Case 2 : showTalking("Oh Noes!")
                Case 3 : showTalking(ChickenEnemyName + " Hits!")
                Case 4 : showTalking(ChickenEnemyName + " Owns!")
                Case 5 : showTalking(ChickenEnemyName + " does some Damage!")
            End Select
        End If

        ' FOOD CHAIN heals the attacker by damage times 1.25, and CInt rounds halves to even:
        ' damage 6 heals 8, damage 2 heals 2. The heal is capped at max HP and runs whether or not
        ' the SPECIALABILITY1 = 2 check above cancelled the damage.
        If SPECIALABILITY2 = 9 Then       'FOOD CHAIN
            If ChickenHpEnemy + CInt(damage * 1.25) > ChickenHpMaxEnemy Then
                ChickenHpEnemy = ChickenHpMaxEnemy
            Else
                ChickenHpEnemy = ChickenHpEnemy + CInt(damage * 1.25)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rolls whether the player's chicken hits. A hit runs doAttack1 and may trigger a follow-up,
    ''' while a miss is announced locally and sent to the peer.
    ''' </summary>
    Private Sub chickenAttack()
        Dim increase As Byte

        ' increase stays 0 unless the opponent has FOCUSED or DODGE, which raise the roll the
        ' attacker has to beat.
        If SPECIALABILITY2 = 1 Then increase = 15       'FOCUSED
        If SPECIALABILITY2 = 3 Then increase = 25       'DODGE

        ' The attack hits when 50 + Int(power/5) - Int(defense/5) is at least the roll plus
        ' increase. For power 40 and defense 25 the threshold is 53, so with FOCUSED a roll of 38
        ' or less hits.
        If (50 + (Int(ChickenPower(CHICKENSELECTED) / 5)) - (Int(ChickenDefenseEnemy / 5))) >= RAND(1, 100) + increase Then
            doAttack1()

            Select Case RAND(1, 5)
                Case 1 : showTalking("Wham!")
                Case 2 : showTalking("Oh Noes!")
                Case 3 : showTalking(ChickenName(CHICKENSELECTED) + " Hits!")
                Case 4 : showTalking(ChickenName(CHICKENSELECTED) + " Owns!")
                Case 5 : showTalking(ChickenName(CHICKENSELECTED) + " does some Damage!")
            End Select

            PlayPunchSound()

            ' These follow-ups run only after a hit: TWICE AS NICE strikes a second time, and
            ' COUNTER makes the opponent hit back through doAttack2.
            If SPECIALABILITY2 = 7 Then doAttack1()                                    'TWICE AS NICE
            If SPECIALABILITY2 = 6 Then doAttack2()                                    'COUNTER
        Else
            PlayMissSound()

            showTalking("Your chicken has missed!")

            ' "^U0" makes the peer's ^U handler show 0 damage, so both screens report the miss.
            If ISCONNECTED = True Then sendData("^U0")
        End If
    End Sub

    ''' <summary>
    ''' Applies one player hit to the opponent and tells the peer. The reductions match doAttack2
    ''' with the sides swapped, plus a RAND(0, 2) bonus when the trainer has Might.
    ''' </summary>
    Private Sub doAttack1()
        animationTypeMe = "Attack"
        doSpellAnimation()

        Dim damage As Integer
        Select Case ChickenWeapon(CHICKENSELECTED)
            Case 0 : damage = 1
            Case 1 : damage = RAND(1, 4)
            Case 2 : damage = RAND(4, 8)
            Case 3 : damage = RAND(6, 12)
            Case 4 : damage = RAND(8, 15)
        End Select

        Select Case ChickenArmorEnemy
            Case 0 : damage -= 0
            Case 1 : damage -= 1
            Case 2 : damage -= 2
            Case 3 : damage -= 5
            Case 4 : damage -= 8
        End Select

        If hasTrainerAbility("Might") Then damage = damage + RAND(0, 2)

        If SPECIALABILITY1 = 4 Then damage = damage + RAND(1, 6)              'POWER HOUR
        If DEFENDENABLED2 = True Then damage = damage - 4                     'DEFEND
        If SPECIALABILITY2 = 5 Then damage = damage - 2                       'PRIDE
        If damage < 1 Then damage = 1

        showDamage2(damage)

        showBlood(1)

        ' ^U makes the peer display the damage, and ^T makes it subtract the amount from its own
        ' HP, so both sides track the same totals.
        If ISCONNECTED = True Then sendData("^U" + CStr(damage)) : sendData("^T" + CStr(damage))

        ' Opponent ability 2 blocks the local HP loss; otherwise HP is floored at 0 rather than
        ' going negative.
        If SPECIALABILITY2 <> 2 Then
            If ChickenHpEnemy - damage < 0 Then
                ChickenHpEnemy = 0
            Else
                ChickenHpEnemy = ChickenHpEnemy - damage
            End If
        End If

        ' FOOD CHAIN heals by the same CInt(damage * 1.25) rule as doAttack2. ^B then sends the
        ' new HP, which the peer's ^B handler stores as its ChickenHpEnemy.
        If SPECIALABILITY1 = 9 Then     'FOOD CHAIN
            If ChickenHp(CHICKENSELECTED) + CInt(damage * 1.25) > ChickenHpMax(CHICKENSELECTED) Then
                ChickenHp(CHICKENSELECTED) = ChickenHpMax(CHICKENSELECTED)
            Else
                ChickenHp(CHICKENSELECTED) = ChickenHp(CHICKENSELECTED) + CInt(damage * 1.25)
            End If

            If ISCONNECTED = True Then sendData("^B" + CStr(ChickenHp(CHICKENSELECTED)))
        End If
    End Sub




    ''' <summary>
    ''' Polls the network on each tick. It closes the battle if the connection is gone; otherwise it
    ''' reads pending messages and applies each one to the local state.
    ''' </summary>
    Private Sub tmrKeepAlive_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrKeepAlive.Tick
        If ISCONNECTED = False Then disconnectClient() : Me.Dispose() : Exit Sub

        ' When the stream can no longer read or write, disconnectClient(1) is called so the
        ' "Disconnected..." box is shown.
        If networkStream.CanRead = False Or networkStream.CanWrite = False Then disconnectClient(1) : Me.Dispose() : Exit Sub
        ' Nothing is read when the stream has no data and lastMessage is empty.
        If networkStream.DataAvailable = False AndAlso lastMessage = "" Then Exit Sub

        ' Any runtime error below, such as CInt on a non-numeric payload, jumps to TheError, which
        ' shows the error text and drops the remaining messages of this batch.
        On Error GoTo TheError

        Dim arrInformation() As String = receiveMessages(lastMessage)

        Dim X As Integer
        Dim damage As Integer

        ' Element 0 is skipped. Each later element is a one-letter code followed by its payload,
        ' which Mid(..., 2) extracts.
        For X = 1 To arrInformation.Length - 1
            Select Case Mid(arrInformation(X), 1, 1)
                Case "B"                                                                    '^B - MY HP
                    ChickenHpEnemy = CInt(Mid(arrInformation(X), 2))
                Case "C"                                                                    '^C - My MP
                    ChickenMpEnemy = CInt(Mid(arrInformation(X), 2))
                Case "O"                                                                    '^O - My Max HP
                    ChickenHpMaxEnemy = CInt(Mid(arrInformation(X), 2))
                Case "P"                                                                    '^P - My Max MP
                    ChickenMpMaxEnemy = CInt(Mid(arrInformation(X), 2))
                Case "Q"                                                                    '^Q - My speed value
                    ' The received value is clamped between the bar's Minimum and Maximum before
                    ' it is assigned; ^V below does the same for the behavior bar.
                    barSpeedYou.Value = Math.Max(barSpeedYou.Minimum, Math.Min(barSpeedYou.Maximum, CInt(Mid(arrInformation(X), 2))))
                Case "T"                                                                    '^T - My damage =^T1
                    ' The peer's hit on us: a negative amount counts as 0, and HP is floored at 0
                    ' before the captions are redrawn.
                    damage = CInt(Mid(arrInformation(X), 2))
                    If damage < 0 Then damage = 0
                    If ChickenHp(CHICKENSELECTED) - damage < 0 Then
                        ChickenHp(CHICKENSELECTED) = 0
                    Else
                        ChickenHp(CHICKENSELECTED) = ChickenHp(CHICKENSELECTED) - damage
                    End If

                    doLabelCaptions()
                Case "U"                                                                    '^U - Show your damage =^U1
                    ' ^U only shows the number and a splash on picChicken1; the HP change arrives
                    ' separately through ^T.
                    showDamage2(CInt(Mid(arrInformation(X), 2)))
                    showBlood(2)
                Case "V"                                                                    '^V - Show your behavoir meter
                    barBehaviorYOU.Value = Math.Max(barBehaviorYOU.Minimum, Math.Min(barBehaviorYOU.Maximum, CInt(Mid(arrInformation(X), 2))))
                Case "W"                                                                    '^W - Show items being used
                    ' Item codes other than 1 to 3 are ignored.
                    Select Case CInt(Mid(arrInformation(X), 2))
                        Case 1 : showTalking("Your opponent has used a Seed!")               'SEED
                        Case 2 : showTalking("Your opponent has used a Berry!")              'BERRY
                        Case 3 : showTalking("Your opponent has used a Prozac!")             'PROZAC
                    End Select
                Case "X"
                    ' The payload is an animation name, expected to match one of the cases in
                    ' showAnimationFrame.
                    animationTypeYou = Mid(arrInformation(X), 2)
                    doSpellAnimation2()
                Case "Y"                                                                    'TALKING
                    showTalking("Your opponent has used " + Mid(arrInformation(X), 2) + "!")
                Case "Z"                                                                    'Forfeiting from match
                    showTalking("Your opponent has forfieted the match!")

                    setServerLog("Opponent has forfieted the match - YOU WIN!")

                    ' A forfeit is applied by setting the opponent's HP to 0 and refreshing the
                    ' captions.
                    ChickenHpEnemy = 0
                    doLabelCaptions()
            End Select
        Next

        Exit Sub
TheError:
        MsgBox(Err.Description)
    End Sub

    ''' <summary>
    ''' Closes the connection and disposes the form; showMsg = 1 also shows a message box.
    ''' </summary>
    Private Sub disconnectClient(Optional ByVal showMsg As Byte = 0)
        On Error GoTo TheError

        ' Clearing ISCONNECTED first means that code which checks it, such as tmrKeepAlive and the
        ' sends in doAttack1, stops using the network.
        ISCONNECTED = False

        ' myListener is stopped only when WHOAMI is 1; the stream and client are closed in every
        ' case.
        If WHOAMI = 1 Then myListener.Stop()
        networkStream.Close()
        tcpClient.Close()

        If showMsg = 1 Then MsgBox("Disconnected...")

        Me.Dispose()

        Exit Sub
' If closing fails, the error path still disposes the form, so the battle window closes in both
' cases.
TheError:
        Me.Dispose()
    End Sub
End Class

''' <summary>
''' A store screen where the player steps through the eight chicken types with two arrows and buys
''' the one on show for 10 rubies. Load sets the paint styles and images, then doCaptions shows the
''' picture, type name, description and cash for the current CHICKEN index. Each arrow click wraps
''' that index and calls doCaptions again. A purchase takes the cash, fills the next free roster
''' slot in the shared game state and closes the form; Return and the cancel key also close it.
''' </summary>
Public Class frmChickenChoose

    ''' <summary>
    ''' The chicken type on show, 0 to 7, the same numbers as ChickenType and ImageChicken.
    ''' </summary>
    Private CHICKEN As Integer

    Private Sub frmChickenChoose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        ' The SetStyle flags only take effect once UpdateStyles runs.
        Me.UpdateStyles()

        Panel1.BackgroundImage = New Bitmap("background.jpg")
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image
        ' picChicken reuses the panel's bitmap, so the chicken is drawn over the same backdrop.
        picChicken.BackgroundImage = Panel1.BackgroundImage

        ' CHICKEN starts at 0, so the form opens on the Sky chicken.
        doCaptions()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' WS_EX_COMPOSITED, as on the other menus, so the transparent labels don't flicker.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub lblReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReturn.Click
        PlayClickSound()
        Me.Dispose()
    End Sub

    Private Sub lblBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBuy.Click
        Dim AnswerVal As Integer = MsgBox("Buy this chicken for 10 rubies?", MsgBoxStyle.OkCancel)
        ' Only Cancel stops the purchase; OK goes on to the cash check.
        If AnswerVal = MsgBoxResult.Cancel Then Exit Sub

        ' The check runs before the deduction, so CASH cannot go below zero here: with exactly 10
        ' it ends at 0.
        If CASH < 10 Then
            MsgBox("You do not have enough money!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        CASH -= 10

        ' The zoo only opens the store when the roster has room, so the slot after the last owned
        ' chicken is free. The store sells rank 1 chickens: the type's minimum stats, one growth
        ' step of getChickenStats for the one rank, then the type's caps.
        Dim SLOT As Byte = getChickenCount()
        setMinHeroStats(CHICKEN, SLOT)
        ChickenPower(SLOT) += getChickenStats(CHICKEN, 2)
        ChickenHpMax(SLOT) += getChickenStats(CHICKEN, 0)
        ChickenMpMax(SLOT) += getChickenStats(CHICKEN, 1)
        ChickenDefense(SLOT) += getChickenStats(CHICKEN, 4)
        ChickenSpeed(SLOT) += getChickenStats(CHICKEN, 3)
        setMaxHeroStats(CHICKEN, SLOT)
        ' Health and skill are filled from the maxima after setMaxHeroStats has capped them, so
        ' the new chicken starts full.
        ChickenHp(SLOT) = ChickenHpMax(SLOT)
        ChickenMp(SLOT) = ChickenMpMax(SLOT)

        ' Indexes 1 to 6 are the type's six abilities; index 0 is the description that doCaptions
        ' shows.
        ChickenSpecial1(SLOT) = GetChickenAbilityDescription(CHICKEN, 1)
        ChickenSpecial2(SLOT) = GetChickenAbilityDescription(CHICKEN, 2)
        ChickenSpecial3(SLOT) = GetChickenAbilityDescription(CHICKEN, 3)
        ChickenSpecial4(SLOT) = GetChickenAbilityDescription(CHICKEN, 4)
        ChickenSpecial5(SLOT) = GetChickenAbilityDescription(CHICKEN, 5)
        ChickenSpecial6(SLOT) = GetChickenAbilityDescription(CHICKEN, 6)

        ' Experience starts at the rank 1 threshold, and the next goal is the rank 2 threshold.
        ChickenExperience(SLOT) = getExpNext(1)
        ChickenExperienceNext(SLOT) = getExpNext(2)
        ChickenName(SLOT) = getRandomChickenName()
        ChickenType(SLOT) = CHICKEN
        ' Set last: from here on getChickenCount counts the slot as owned.
        ChickenRank(SLOT) = 1

        PlayCashSound()
        MsgBox(ChickenName(SLOT) & " is now yours!")
        Me.Dispose()
    End Sub

    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click
        PlayClickSound()
        CHICKEN += 1
        ' Stepping right past Robotic wraps around: 7 becomes 8, then 0.
        If CHICKEN = 8 Then CHICKEN = 0
        doCaptions()
    End Sub

    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click
        PlayClickSound()
        CHICKEN -= 1
        ' Stepping left past Sky wraps around: 0 becomes -1, then 7.
        If CHICKEN = -1 Then CHICKEN = 7
        doCaptions()
    End Sub

    Private Sub doCaptions()
        Dim tempString As String = ""

        Select Case CHICKEN
            Case 0 : tempString = "Sky"
            Case 1 : tempString = "Arctic"
            Case 2 : tempString = "Aqua"
            Case 3 : tempString = "Earth"
            Case 4 : tempString = "Dark"
            Case 5 : tempString = "Demon"
            Case 6 : tempString = "Rainbow"
            Case 7 : tempString = "Robotic"
        End Select

        ' ImageChicken is indexed by the same 0 to 7 type number as the Select above.
        picChicken.Image = GraphicsForm.ImageChicken.Images(CHICKEN)
        lblType.Text = "Type:  " & tempString
        lblDescription.Text = GetChickenAbilityDescription(CHICKEN, 0)
        ' Cash is only redrawn here, and a purchase closes the form rather than redrawing it.
        lblCash.Text = "Cash On Hand:  " & CASH.ToString
    End Sub

    Private Sub frmChickenChoose_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        PlayClickSound()
        ' Every key plays the click sound, but only KeyCANCEL closes the form.
        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then Me.Dispose()
    End Sub

End Class

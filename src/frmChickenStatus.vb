' Shows the stats and gear of one chicken out of twelve slots (0 to 11), read from shared
' per-chicken arrays indexed by CHICKENSELECTED. On load the form turns on double-buffered
' painting, loads two background bitmaps and fills every label and picture through doCaptions. The
' arrow pictures step a local index CHICKEN and copy it back to CHICKENSELECTED before each
' refresh, because doCaptions reads only the shared value. OK, or the cancel or select key,
' disposes the form, and Disposed handlers added at load then dispose the loaded bitmaps.
Imports System.Drawing.Drawing2D
Public Class frmChickenStatus

    ''' <summary>
    ''' Index of the chicken on show, taken from CHICKENSELECTED at load and written back to it
    ''' after each arrow step.
    ''' </summary>
    Dim CHICKEN As Integer

    ''' <summary>
    ''' Every key plays the click sound, but only KeyCANCEL or KeySELECT closes the form.
    ''' </summary>
    Private Sub frmChickenStatus_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        PlayClickSound()
        Dim keycodeentered As Integer = CType(e.KeyCode, Integer)
        If keycodeentered = KeyCANCEL OrElse keycodeentered = KeySELECT Then
            Dispose()
        End If
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cP As CreateParams = MyBase.CreateParams
            ' &H2000000 is the Win32 WS_EX_COMPOSITED extended style, which paints the form and
            ' its child controls together, double-buffered, to cut flicker.
            cP.ExStyle = cP.ExStyle Or &H2000000
            Return cP
        End Get
    End Property

    Private Sub frmChickenStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()
        Panel1.BackgroundImage = New Bitmap("statusbackground.jpg")
        ' AddressOf binds Dispose to the bitmap set on the line above, so disposing the form frees
        ' that bitmap.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose

        doCaptions()
        ' doCaptions reads CHICKENSELECTED directly, so running it before this copy still shows
        ' the right chicken.
        CHICKEN = CHICKENSELECTED

        Me.BackgroundImage = New Bitmap("background.jpg")
        AddHandler Disposed, AddressOf Me.BackgroundImage.Dispose
        ' All four picture boxes share one bitmap, which is disposed once by the Disposed handler
        ' added on the line above.
        picArmor.BackgroundImage = Me.BackgroundImage
        picHelmet.BackgroundImage = Me.BackgroundImage
        picWeapon.BackgroundImage = Me.BackgroundImage
        picChicken.BackgroundImage = Me.BackgroundImage
    End Sub

    Private Sub lblOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOk.Click
        PlayClickSound()
        Me.Dispose()
    End Sub

    Private Sub lblItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblItem.Click
        PlayClickSound()
        Dim frm As New frmItem
        frm.ShowDialog()
        frm.Dispose()
        ' The dialog is modal, so this refresh runs after it closes and shows any change it made
        ' to the shared arrays.
        doCaptions()
    End Sub

    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click
        PlayClickSound()
        CHICKEN -= 1
        ' Stepping left past slot 0 wraps to slot 11.
        If CHICKEN = -1 Then CHICKEN = 11
        ' A landing slot with rank 0 sends the index to getChickenCount() - 1; with three
        ' chickens, going left from 0 reaches 11, whose rank is 0, so the index becomes 2.
        If (ChickenRank(CHICKEN) = 0) Then CHICKEN = getChickenCount() - 1
        CHICKENSELECTED = CHICKEN
        doCaptions()
    End Sub


    Private Sub picTileArrowRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click
        PlayClickSound()
        CHICKEN += 1
        ' Stepping right past slot 11 wraps to slot 0.
        If CHICKEN = 12 Then CHICKEN = 0
        ' A landing slot with rank 0 sends the index back to 0; with three chickens, going right
        ' from 2 reaches 3, whose rank is 0, so the index becomes 0.
        If (ChickenRank(CHICKEN) = 0) Then CHICKEN = 0
        CHICKENSELECTED = CHICKEN
        doCaptions()
    End Sub

    Private Sub doCaptions()
        lblName.Text = ChickenName(CHICKENSELECTED)

        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image

        lblPower.Text = "Power: " & ChickenPower(CHICKENSELECTED).ToString
        lblDefense.Text = "Defense: " & ChickenDefense(CHICKENSELECTED).ToString
        lblAgility.Text = "Speed: " & ChickenSpeed(CHICKENSELECTED).ToString
        lblHealth.Text = "Health: " & ChickenHp(CHICKENSELECTED).ToString & " / " & ChickenHpMax(CHICKENSELECTED).ToString
        lblSkill.Text = "Skill: " & ChickenMp(CHICKENSELECTED).ToString & " / " & ChickenMpMax(CHICKENSELECTED).ToString
        lblAbility1.Text = ChickenSpecial1(CHICKENSELECTED).ToString
        lblAbility2.Text = ChickenSpecial2(CHICKENSELECTED).ToString
        lblAbility3.Text = ChickenSpecial3(CHICKENSELECTED).ToString
        lblExperience.Text = "Exp: " & ChickenExperience(CHICKENSELECTED).ToString
        lblWins.Text = "This chicken has " & chickenWins(CHICKENSELECTED) & " wins, " & chickenForfeits(CHICKENSELECTED) & " forfiets, " & chickenLosses(CHICKENSELECTED) & " losses."

        ' Weapon tiers 0 to 4 each map to a fixed damage range; any other value leaves lblDamage
        ' as it was.
        Select Case ChickenWeapon(CHICKENSELECTED)
            Case 0
                lblDamage.Text = "1 damage per hit"
            Case 1
                lblDamage.Text = "1 to 4 damage per hit"
            Case 2
                lblDamage.Text = "4 to 8 damage per hit"
            Case 3
                lblDamage.Text = "6 to 12 damage per hit"
            Case 4
                lblDamage.Text = "8 to 15 damage per hit"
            Case Else
        End Select

        ' lblBlock is built in two parts: the armor tier sets the physical half and the helmet
        ' tier appends the natural half, so armor 2 with helmet 4 reads "3 Physical / 5 Natural".
        Select Case ChickenArmor(CHICKENSELECTED)
            Case 0
                lblBlock.Text = "0 Physical / "
            Case 1
                lblBlock.Text = "1 Physical / "
            Case 2
                lblBlock.Text = "3 Physical / "
            Case 3
                lblBlock.Text = "5 Physical / "
            Case 4
                lblBlock.Text = "8 Physical / "
            Case Else
        End Select

        Select Case ChickenHelmet(CHICKENSELECTED)
            Case 0
                lblBlock.Text &= "0 Natural"
            Case 1
                lblBlock.Text &= "1 Natural"
            Case 2
                lblBlock.Text &= "2 Natural"
            Case 3
                lblBlock.Text &= "3 Natural"
            Case 4
                lblBlock.Text &= "5 Natural"
            Case Else
        End Select

        Dim tempString As String = ""

        ' Types 0 to 7 have names; any other value leaves tempString empty, so the label reads
        ' only "Type:  ".
        Select Case ChickenType(CHICKENSELECTED)
            Case 0 : tempString = "Sky"
            Case 1 : tempString = "Arctic"
            Case 2 : tempString = "Aqua"
            Case 3 : tempString = "Earth"
            Case 4 : tempString = "Dark"
            Case 5 : tempString = "Demon"
            Case 6 : tempString = "Rainbow"
            Case 7 : tempString = "Robotic"
            Case Else
        End Select

        lblType.Text = "Type:  " & tempString
        lblLevel.Text = "Level: " & ChickenRank(CHICKENSELECTED).ToString
        lblExperienceNext.Text = "Next: " & ChickenExperienceNext(CHICKENSELECTED).ToString

        lblDescription.Text = GetChickenAbilityDescription(ChickenType(CHICKENSELECTED), 0).ToString

        picChicken.Image = GraphicsForm.ImageChicken.Images.Item(ChickenType(CHICKENSELECTED))

        ' A tier of 0 shows picNone, and tier n shows image n - 1 because the image lists hold no
        ' entry for no gear; weapon tier 3 shows ImageClaw item 2.
        If (ChickenWeapon(CHICKENSELECTED) <> 0) Then
            picWeapon.Image = GraphicsForm.ImageClaw.Images.Item(ChickenWeapon(CHICKENSELECTED) - 1)
        Else
            picWeapon.Image = GraphicsForm.picNone.Image
        End If
        If (ChickenArmor(CHICKENSELECTED) <> 0) Then
            picArmor.Image = GraphicsForm.ImageArmor.Images.Item(ChickenArmor(CHICKENSELECTED) - 1)
        Else
            picArmor.Image = GraphicsForm.picNone.Image
        End If
        If (ChickenHelmet(CHICKENSELECTED) <> 0) Then
            picHelmet.Image = GraphicsForm.ImageHelmet.Images.Item(ChickenHelmet(CHICKENSELECTED) - 1)
        Else
            picHelmet.Image = GraphicsForm.picNone.Image
        End If

    End Sub

End Class

''' <summary>
''' A shop screen where the player spends CASH on helmet, claw and armor upgrades for one chicken at
''' a time, picked with left and right arrows. On load it fills the item pictures from GraphicsForm
''' image lists and shows the chicken in the slot held by CHICKEN. The arrow handlers move that slot
''' and copy it into CHICKENSELECTED, which the picture click reads before opening the status view.
''' One click handler serves all twelve item labels. It runs the same checks for each item, then
''' takes the price from CASH and raises the chicken's tier for that kind of equipment; cash, ranks,
''' types, names and tiers are shared values declared outside this class and changed in place here.
''' </summary>
Public Class frmBuyEquipment

    ''' <summary>
    ''' Index of the chicken slot on screen, kept between 0 and 11 by the arrow handlers; it starts
    ''' at 0 for each new form instance, so the shop always opens on the first slot.
    ''' </summary>
    Dim CHICKEN As Integer

    ''' <summary>
    ''' Sets paint styles, loads the pictures, then shows the chicken in slot CHICKEN and the
    ''' current cash.
    ''' </summary>
    Private Sub frmBuyEquipment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'OPTIMIZATIONS--
        'http://msdn.microsoft.com/en-us/library/system.windows.forms.controlstyles(vs.80).aspx
        'http://msdn.microsoft.com/en-us/library/system.windows.forms.controlstyles.cachetext(v=vs.80).aspx
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        ' Forces the style flags set just above to be reapplied to the form.
        Me.UpdateStyles()

        ' The path is relative to the process's current directory, so the load throws if
        ' background.jpg is not found there.
        Panel1.BackgroundImage = New Bitmap("background.jpg")
        ' AddressOf binds Dispose to the bitmap object assigned just above, so disposing the form
        ' releases that bitmap and its hold on the file; picChicken reuses the same object below,
        ' so it is released with it.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose
        ' Each image list holds one picture per tier, with index 0 for tier 1 up to index 3 for
        ' tier 4, matching the numbered labels that MyButtonEvent handles.
        picHelmet1.Image = GraphicsForm.ImageHelmet.Images(0)
        picHelmet2.Image = GraphicsForm.ImageHelmet.Images(1)
        picHelmet3.Image = GraphicsForm.ImageHelmet.Images(2)
        picHelmet4.Image = GraphicsForm.ImageHelmet.Images(3)
        picClaw1.Image = GraphicsForm.ImageClaw.Images(0)
        picClaw2.Image = GraphicsForm.ImageClaw.Images(1)
        picClaw3.Image = GraphicsForm.ImageClaw.Images(2)
        picClaw4.Image = GraphicsForm.ImageClaw.Images(3)
        picArmor1.Image = GraphicsForm.ImageArmor.Images(0)
        picArmor2.Image = GraphicsForm.ImageArmor.Images(1)
        picArmor3.Image = GraphicsForm.ImageArmor.Images(2)
        picArmor4.Image = GraphicsForm.ImageArmor.Images(3)
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image
        picChicken.BackgroundImage = Panel1.BackgroundImage
        ' ChickenType selects which chicken picture to show for this slot.
        picChicken.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKEN))
        lblName.Text = ChickenName(CHICKEN)
        ' CHICKENSELECTED mirrors CHICKEN so that picChicken_Click checks the chicken actually on
        ' screen.
        CHICKENSELECTED = CHICKEN
        ' The same text is rebuilt after every successful purchase in MyButtonEvent.
        lblCash.Text = "Cash On Hand:  " & CASH.ToString
    End Sub

    ''' <summary>
    ''' Dispose closes the form and raises Disposed, which also releases the background bitmap
    ''' registered in Load.
    ''' </summary>
    Private Sub lblReturn_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReturn.Click
        'Return To First Screen
        Dispose()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        'REDUCES FLICKERING
        Get
            Dim cp = MyBase.CreateParams
            ' Taking the base params and OR-ing in one extended style bit keeps every other style
            ' the form already has; the change takes effect when the window handle is created.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Each item is checked in this order: enough cash, current tier lower than the item's, the
    ''' player's confirmation, then chicken level; money and tier change only when all four pass.
    ''' Example: CASH 120, weapon tier 1 and rank 12, clicking lblClaw2: 120 is not below 100, 1 is
    ''' below 2, OK is pressed, 12 is not below 10, so CASH becomes 20 and the tier becomes 2.
    ''' </summary>
    Private Sub MyButtonEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClaw1.Click, lblClaw2.Click, lblClaw3.Click, _
        lblClaw4.Click, lblHelmet4.Click, lblHelmet3.Click, lblHelmet2.Click, lblHelmet1.Click, lblArmor1.Click, lblArmor2.Click, _
        lblArmor3.Click, lblArmor4.Click
        'EVENT FOR ALL BUTTONS
        If ChickenRank(CHICKEN) = 0 Then
            ' A rank of 0 marks an empty slot, so item clicks do nothing and show no message while
            ' no chicken is selected.
            Exit Sub
        End If

        ' Every control wired to this handler is a Label, so the implicit conversion of sender
        ' succeeds for all twelve.
        Dim MyButton As Label = sender
        Dim MSG As Integer

        ' Matching is by control Name with no Case Else, so a label renamed in the designer
        ' matches no case and only the cash text is refreshed.
        Select Case MyButton.Name
            ' Claw tiers cost 35, 100, 350 and 2000 and need levels 3, 10, 20 and 35.
            Case "lblClaw1"
                If CASH < 35 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                ' Tiers can be skipped: a chicken at weapon tier 0 may buy tier 4 directly, and
                ' the new value replaces the old one rather than adding to it.
                If ChickenWeapon(CHICKEN) >= 1 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                ' MsgBox returns the button that closed the dialog, and only Cancel stops the
                ' purchase here.
                MSG = MsgBox("Buy leather claws for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 3 Then
                    MsgBox("Your chicken must be at least level 3 to use this!", vbExclamation)
                    Exit Sub
                End If

                ' Cash drops by exactly the price checked above, so a purchase never leaves it
                ' below zero.
                CASH -= 35
                ChickenWeapon(CHICKEN) = 1
                PlayCashSound()

            Case "lblClaw2"
                If CASH < 100 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenWeapon(CHICKEN) >= 2 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy wooden claws for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 10 Then
                    MsgBox("Your chicken must be at least level 10 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 100
                ChickenWeapon(CHICKEN) = 2
                PlayCashSound()

            Case "lblClaw3"
                If CASH < 350 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenWeapon(CHICKEN) >= 3 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy iron claws for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 20 Then
                    MsgBox("Your chicken must be at least level 20 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 350
                ChickenWeapon(CHICKEN) = 3
                PlayCashSound()

            Case "lblClaw4"
                If CASH < 2000 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenWeapon(CHICKEN) >= 4 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy mystic claws for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 35 Then
                    MsgBox("Your chicken must be at least level 35 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 2000
                ChickenWeapon(CHICKEN) = 4
                PlayCashSound()

            ' Armor tiers cost 60, 200, 800 and 3000 and need levels 4, 12, 25 and 40; they are
            ' tracked in ChickenArmor, separate from weapons and helmets.
            Case "lblArmor1"
                If CASH < 60 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenArmor(CHICKEN) >= 1 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy leather armor for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 4 Then
                    MsgBox("Your chicken must be at least level 4 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 60
                ChickenArmor(CHICKEN) = 1
                PlayCashSound()

            Case "lblArmor2"
                If CASH < 200 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenArmor(CHICKEN) >= 2 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy light armor for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 12 Then
                    MsgBox("Your chicken must be at least level 12 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 200
                ChickenArmor(CHICKEN) = 2
                PlayCashSound()

            Case "lblArmor3"
                If CASH < 800 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenArmor(CHICKEN) >= 3 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy full armor for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 25 Then
                    MsgBox("Your chicken must be at least level 25 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 800
                ChickenArmor(CHICKEN) = 3
                PlayCashSound()

            Case "lblArmor4"
                If CASH < 3000 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenArmor(CHICKEN) >= 4 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy mystic armor for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 40 Then
                    MsgBox("Your chicken must be at least level 40 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 3000
                ChickenArmor(CHICKEN) = 4
                PlayCashSound()

            ' Helmet tiers are the cheapest: 15, 80, 250 and 1000, at levels 2, 8, 15 and 30.
            Case "lblHelmet1"
                If CASH < 15 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenHelmet(CHICKEN) >= 1 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy leather helmet for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 2 Then
                    MsgBox("Your chicken must be at least level 2 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 15
                ChickenHelmet(CHICKEN) = 1
                PlayCashSound()

            Case "lblHelmet2"
                If CASH < 80 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenHelmet(CHICKEN) >= 2 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy wooden helmet for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 8 Then
                    MsgBox("Your chicken must be at least level 8 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 80
                ChickenHelmet(CHICKEN) = 2
                PlayCashSound()

            Case "lblHelmet3"
                If CASH < 250 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenHelmet(CHICKEN) >= 3 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy light helmet for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 15 Then
                    MsgBox("Your chicken must be at least level 15 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 250
                ChickenHelmet(CHICKEN) = 3
                PlayCashSound()

            Case "lblHelmet4"
                If CASH < 1000 Then
                    MsgBox("You do not have enough money!", vbExclamation)
                    Exit Sub
                End If

                If ChickenHelmet(CHICKEN) >= 4 Then
                    MsgBox("You already have something equal or better!", vbExclamation)
                    Exit Sub
                End If

                MSG = MsgBox("Buy mystic helmet for your chicken?", vbOKCancel)
                If MSG = vbCancel Then
                    Exit Sub
                End If

                If ChickenRank(CHICKEN) < 30 Then
                    MsgBox("Your chicken must be at least level 30 to use this!", vbExclamation)
                    Exit Sub
                End If

                CASH -= 1000
                ChickenHelmet(CHICKEN) = 4
                PlayCashSound()

        End Select

        'UPDATES CASH DISPLAY
        lblCash.Text = "Cash On Hand:  " & CASH.ToString

    End Sub

    ''' <summary>
    ''' Moves one slot down, wrapping from 0 to 11.
    ''' </summary>
    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click
        'SELECT NEXT CHICKEN LEFT
        PlayClickSound()

        'PREVENT CRASH WHILE ARROWING THROUGH EMPTY CHICKENS!
        If getChickenCount() = 0 Then
            ' With no chickens at all the selection stays put and the click only plays the sound.
            Exit Sub
        End If

        CHICKEN -= 1
        If CHICKEN = -1 Then
            CHICKEN = 11
        End If

        'PREVENT CRASH AT CHICKEN "NONE" ON FIRST SCREEN!
        If ChickenRank(CHICKEN) = 0 Then
            ' Stepping onto an empty slot jumps to index getChickenCount() - 1. With three
            ' chickens in slots 0 to 2, going left from 0 gives -1, which wraps to 11; that slot
            ' is empty, so the selection lands on 2.
            CHICKEN = getChickenCount() - 1
        End If

        If ChickenRank(CHICKEN) <> 0 Then
            picChicken.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            picChicken.Image = GraphicsForm.picNone.Image
        End If
        ' Keeps CHICKENSELECTED equal to CHICKEN, which picChicken_Click checks.
        CHICKENSELECTED = CHICKEN
    End Sub

    ''' <summary>
    ''' Moves one slot up, wrapping from 11 to 0. An empty slot sends the selection back to 0, so
    ''' with chickens in slots 0 to 2, going right from 2 reaches 3, finds rank 0 and returns to 0.
    ''' </summary>
    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click
        'SELECT NEXT CHICKEN RIGHT
        PlayClickSound()

        'PREVENT CRASH WHILE ARROWING THROUGH EMPTY CHICKENS!
        If getChickenCount() = 0 Then
            Exit Sub
        End If

        CHICKEN += 1
        If CHICKEN = 12 Then
            CHICKEN = 0
        End If

        'PREVENT CRASH AT CHICKEN "NONE" ON FIRST SCREEN!
        If ChickenRank(CHICKEN) = 0 Then
            CHICKEN = 0
        End If

        If ChickenRank(CHICKEN) <> 0 Then
            picChicken.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            picChicken.Image = GraphicsForm.picNone.Image
            ' Clears the name so an empty slot shows no leftover text.
            lblName.Text = ""
        End If

        CHICKENSELECTED = CHICKEN

    End Sub

    ''' <summary>
    ''' Opens the status view only when the selected slot holds a chicken.
    ''' </summary>
    Private Sub picChicken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken.Click
        'DISPLAY CHICKEN STATUS
        If ChickenRank(CHICKENSELECTED) <> 0 Then
            Dim MyForm As New frmChickenStatus
            ' ShowDialog is modal, so this handler waits until the status view closes and then
            ' disposes it at once.
            MyForm.ShowDialog()
            MyForm.Dispose()
        End If
    End Sub

    Private Sub frmBuyEquipment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Every key press plays the click sound, not only Escape.
        PlayClickSound()

        '======================================================
        'ESCAPE KEY CLOSES FORM
        '======================================================
        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then
            ' A key code equal to KeyCANCEL closes the form the same way lblReturn does, which
            ' also releases the background bitmap.
            Me.Dispose()
        End If
    End Sub
End Class

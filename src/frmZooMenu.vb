''' <summary>
''' Shows one chicken at a time from a twelve-slot roster kept in shared arrays, and lets the player
''' browse, rename, revive, slaughter, breed or buy chickens. CHICKEN is the slot on screen, while
''' the shared CHICKENSELECTED is the slot the buttons act on; the arrows set both. A rank of 0
''' marks an empty slot, and the arrows treat an empty slot as the end of the roster, so they expect
''' filled slots to start at 0 with no gaps. doCaptions repaints the picture and name from CHICKEN.
''' </summary>
Public Class frmZooMenu
    ''' <summary>
    ''' Slot index 0 to 11 whose picture and name are shown; the action buttons use CHICKENSELECTED
    ''' instead.
    ''' </summary>
    Private CHICKEN As Int32


    Private Sub frmZooMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These flags, applied by UpdateStyles, double-buffer the form's painting to cut flicker
        ' on redraws.
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()

        Panel1.BackgroundImage = New Bitmap("background.jpg")
        ' The bitmap is freed with the form; picChicken reuses the same bitmap below rather than a
        ' copy.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose

        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image
        picChicken.BackgroundImage = Panel1.BackgroundImage


        ' Each visit starts on slot 0, with both indexes reset together so the view and the
        ' actions agree.
        CHICKENSELECTED = 0
        CHICKEN = 0

        doCaptions()
    End Sub
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' &H2000000 is WS_EX_COMPOSITED, which paints the window and its children together,
            ' double-buffered.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub MyButtonEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReturn.Click, lblStore.Click, lblBreed.Click, lblRecords.Click, lblSlaughter.Click, lblHospital.Click
        Dim LBL As Label = CType(sender, Label)
        Dim result As System.Int32
        Dim newName As String
        ' Records, Hospital and Slaughter do nothing when the selected slot is empty (rank 0).
        Select Case LBL.Name
            Case "lblRecords"
                If ChickenRank(CHICKENSELECTED) = 0 Then Exit Sub
                newName = InputBox("What new name would you like to give this chicken?  You may only use characters in the name and it must be no more than 10 characters in length.", "Rename Chicken", ChickenName(CHICKENSELECTED))
                ' Cancel gives an empty string and keeps the old name; a blank-only answer trims
                ' to empty and then fails the letters-only check.
                If newName = "" Then Exit Sub
                newName = Trim(newName)
                If (Not System.Text.RegularExpressions.Regex.IsMatch(newName, "^[A-Za-z]+$")) Then
                    MsgBox("You may only use characters in the name!")
                    Exit Sub
                End If
                If newName.Length > 10 Then
                    MsgBox("It must be 10 characters or less!")
                    Exit Sub
                End If
                ChickenName(CHICKENSELECTED) = newName
                doCaptions()
            Case "lblReturn"
                Me.Dispose()
            Case "lblHospital"
                If ChickenRank(CHICKENSELECTED) = 0 Then Exit Sub
                If ChickenHp(CHICKENSELECTED) <> 0 Then
                    MsgBox("How can you revive a chicken that even isnt dead?")
                    Exit Sub
                End If
                ' Reviving costs the rank in rubies, e.g. rank 4 costs 4, and brings the chicken
                ' back with 1 hp.
                If CASH < ChickenRank(CHICKENSELECTED) Then
                    MsgBox("You do not have enough money!")
                    Exit Sub
                End If
                result = MsgBox("Are you sure you want to revive:  " & ChickenName(CHICKENSELECTED) & _
                " for " & ChickenRank(CHICKENSELECTED) & " rubies?", vbOKCancel, "Revive Chicken?")
                If result = vbCancel Then Exit Sub
                CASH -= ChickenRank(CHICKENSELECTED)
                ChickenHp(CHICKENSELECTED) = 1
                doCaptions()
                PlayCashSound()
            Case "lblSlaughter"
                If ChickenRank(CHICKENSELECTED) = 0 Then Exit Sub
                result = MsgBox("Are you sure you want to slaughter:  " & ChickenName(CHICKENSELECTED) & _
                " for " & ChickenRank(CHICKENSELECTED) * 3 & " rubies?", vbOKCancel, "Slaughter Chicken?")
                If result = vbCancel Then Exit Sub
                ' Slaughter pays three times the rank, e.g. rank 4 gives 12.
                CASH += ChickenRank(CHICKENSELECTED) * 3
                ' removeChicken takes the slot out itself; only a lone chicken, which it leaves, is reset here.
                If getChickenCount() = 1 Then resetChicken(CHICKENSELECTED)
                removeChicken()
                ' The old index may now hold another chicken or nothing, so view and selection
                ' return to slot 0.
                CHICKEN = 0
                CHICKENSELECTED = 0
                doCaptions()
                PlayCashSound()
            Case "lblBreed"
                ' Breeding needs at least two chickens plus a free slot among the 12.
                If getChickenCount() <= 1 Then
                    MsgBox("You must have two chickens in order to breed.")
                    Exit Sub
                End If
                If getChickenCount() = 12 Then
                    MsgBox("How can you make another chicken when you dont have any room?")
                    Exit Sub
                End If
                Dim frm As New frmBreed
                frm.ShowDialog()
                frm.Dispose()
            Case "lblStore"
                If getChickenCount() = 12 Then
                    MsgBox("You cannot hold anymore chickens.")
                    Exit Sub
                End If
                Dim frm As New frmChickenChoose
                frm.ShowDialog()
                frm.Dispose()
                doCaptions()
        End Select
    End Sub
    Private Sub picChicken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken.Click
        If ChickenRank(CHICKENSELECTED) = 0 Then Exit Sub
        Dim frm As New frmChickenStatus
        frm.ShowDialog()
        frm.Dispose()
        ' The status screen's arrows move CHICKENSELECTED: show the chicken the buttons act on.
        CHICKEN = CHICKENSELECTED
        doCaptions()
    End Sub

    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click
        If getChickenCount() = 0 Then Exit Sub
        ' With chickens in slots 0 to 2 and CHICKEN at 2, it becomes 3; slot 3 has rank 0, so it
        ' wraps to 0.
        CHICKEN = CHICKEN + 1
        If CHICKEN = 12 Then CHICKEN = 0
        If ChickenRank(CHICKEN) = 0 Then CHICKEN = 0
        doCaptions()
        CHICKENSELECTED = CHICKEN
    End Sub

    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click
        If getChickenCount() = 0 Then Exit Sub
        ' From 0 this gives -1, wrapped to 11; an empty slot 11 then jumps to count - 1, e.g. 3
        ' chickens land on slot 2.
        CHICKEN = CHICKEN - 1
        If CHICKEN = -1 Then CHICKEN = 11
        If ChickenRank(CHICKEN) = 0 Then CHICKEN = getChickenCount() - 1
        If CHICKEN < 0 Then CHICKEN = 0
        doCaptions()
        CHICKENSELECTED = CHICKEN
    End Sub

    Private Sub doCaptions()
        If ChickenRank(CHICKEN) <> 0 Then
            ' ChickenType indexes the shared image list for this chicken's picture.
            picChicken.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            picChicken.Image = GraphicsForm.picNone.Image
            lblName.Text = ""
        End If
    End Sub

    Private Sub frmZooMenu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Any key plays the click; only KeyCANCEL closes the form.
        PlayClickSound()
        Select Case System.Convert.ToInt32(e.KeyCode)
            Case KeyCANCEL : Me.Dispose()
        End Select
    End Sub

End Class

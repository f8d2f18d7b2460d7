''' <summary>
''' Shows an inn screen where the player steps through up to twelve chicken slots with arrow tiles
''' and pays rubies to restore a chicken's hp and mp. The field CHICKEN holds the current slot; each
''' arrow click changes it and then calls doCaptions, which redraws the picture, name and three
''' prices and copies the slot into CHICKENSELECTED. The three heal labels share one handler that
''' recomputes the same prices, checks CASH, deducts the cost and caps hp and mp at their maximums.
''' Clicking the picture opens a status dialog, and Return or the cancel key disposes the form.
''' </summary>
Public Class frmInn

    ''' <summary>
    ''' Slot index from 0 to 11 of the chicken on show; it starts at 0 when the form opens.
    ''' </summary>
    Private CHICKEN As Integer
    
    Private Sub frmInn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.CacheText, True)
        UpdateStyles()

        Panel1.BackgroundImage = New Bitmap("background.jpg")
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image
        picChicken.BackgroundImage = Panel1.BackgroundImage


        doCaptions()

    End Sub
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams

        Get

            Dim cp As CreateParams = MyBase.CreateParams

            ' ORs one extra extended window style into the creation parameters, which takes effect
            ' when the window handle is created.
            cp.ExStyle = cp.ExStyle Or 33554432

            Return cp

        End Get

    End Property
    Private Sub lblReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReturn.Click

        PlayClickSound()
        Dispose()

    End Sub
    Private Sub picChicken_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picChicken.Click

        ' With no chickens owned, the status dialog is not opened.
        If getChickenCount() = 0 Then : Exit Sub : End If

        Dim frm As New frmChickenStatus : frm.ShowDialog() : frm.Dispose()

    End Sub
   
    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click

        PlayClickSound()

        If getChickenCount() = 0 Then : Exit Sub : End If

        CHICKEN += 1
        ' Stepping past slot 11 wraps to 0, and landing on an empty slot (rank 0) also returns to
        ' 0, so forward stepping cycles through the filled slots up to the first empty one.
        If CHICKEN = 12 Then : CHICKEN = 0 : End If
        If ChickenRank(CHICKEN) = 0 Then : CHICKEN = 0 : End If
        doCaptions()

    End Sub
    Private Sub picTileArrowLeft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click

        PlayClickSound()

        If getChickenCount() = 0 Then : Exit Sub : End If

        CHICKEN -= 1
        If CHICKEN = -1 Then : CHICKEN = 11 : End If
        ' Landing on an empty slot, e.g. wrapping from 0 to 11, jumps to getChickenCount() - 1,
        ' which is the last filled slot when the filled slots sit at the front.
        If ChickenRank(CHICKEN) = 0 Then : CHICKEN = getChickenCount() - 1 : End If
        doCaptions()

    End Sub
    Private Sub doCaptions()

        If ChickenRank(CHICKEN) <> 0 Then

            picChicken.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            picChicken.Image = GraphicsForm.picNone.Image
            lblName.Text = ""
        End If

        ' Each price scales the rank, drops the fraction and adds one: rank 10 gives 4, 15 and 30
        ' rubies, and rank 0 gives 1 for each.
        lblShower.Text = "( Shower (+10 hp) - $" & Int((0.3 * ChickenRank(CHICKEN)) + 1).ToString & " )"
        lblBath.Text = "( Bath (+50 hp/mp) - $" & Int((1.4 * ChickenRank(CHICKEN)) + 1).ToString & " )"
        lblMassage.Text = "( Massage (+ALL hp/mp) - $" & Int((2.9 * ChickenRank(CHICKEN)) + 1).ToString & " )"

        ' CHANGE CHICKEN SELECTED
        CHICKENSELECTED = CHICKEN

    End Sub
    Private Sub MyButtonEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMassage.Click, lblShower.Click, lblBath.Click

        If ChickenRank(CHICKEN) = 0 Then : Exit Sub : End If
        ' Full hp blocks every service, even when mp is below its maximum.
        If ChickenHp(CHICKEN) = ChickenHpMax(CHICKEN) Then : MsgBox("This chicken does not need to be healed") : Exit Sub : End If

        Dim HP As Byte
        Dim MP As Byte
        Dim COST As Integer
        Dim RESPONSE As Integer = MsgBox("Heal this chicken?", MsgBoxStyle.OkCancel)
        If RESPONSE = MsgBoxResult.Cancel Then : Exit Sub : End If
        Dim obj As Label = DirectCast(sender, Label)

        ' The clicked label's Name picks the service; these costs match the prices shown by
        ' doCaptions.
        Select Case obj.Name

            Case "lblShower"
                COST = CInt(Int(0.3 * ChickenRank(CHICKEN))) + 1
                HP = 10
                MP = 0

            Case "lblBath"
                COST = CInt(Int(1.4 * ChickenRank(CHICKEN))) + 1
                HP = 50
                MP = 50

            Case "lblMassage"
                COST = CInt(Int(2.9 * ChickenRank(CHICKEN))) + 1
                ' 255 is more than any gain needed, so the caps below turn this into a full
                ' restore.
                HP = 255
                MP = 255

        End Select

        ' TEST FOR CASH
        If COST > CASH Then
            MsgBox("You dont have enough rubies!")
            Exit Sub
        End If

        ' MINUS COST OF HEAL FROM CASH
        CASH -= COST

        ChickenHp(CHICKEN) += HP : If ChickenHp(CHICKEN) > ChickenHpMax(CHICKEN) Then : ChickenHp(CHICKEN) = ChickenHpMax(CHICKEN) : End If
        ChickenMp(CHICKEN) += MP : If ChickenMp(CHICKEN) > ChickenMpMax(CHICKEN) Then : ChickenMp(CHICKEN) = ChickenMpMax(CHICKEN) : End If

    End Sub
    Private Sub frmInn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        PlayClickSound()

        ' Every key plays the click sound, but only KeyCANCEL closes the form.
        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then : Dispose() : End If

    End Sub

End Class

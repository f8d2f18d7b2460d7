Public Class frmItem

    ''' <summary>
    ''' The item on show, 0 to 7 in the order of Items: Seed, Prozac, Berry, then the blue, yellow,
    ''' purple, green and red potions. It is used on CHICKENSELECTED, the chicken on show in
    ''' frmChickenStatus.
    ''' </summary>
    Private ITEM As Integer

    Private Sub frmItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()

        Panel1.BackgroundImage = New Bitmap("background.jpg")
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image
        picItem.BackgroundImage = Panel1.BackgroundImage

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

    Private Sub lblUse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUse.Click
        If ChickenType(CHICKENSELECTED) = 7 Then
            MsgBox("Robotic chickens cant use items!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If ChickenHp(CHICKENSELECTED) = 0 Then
            MsgBox("This chicken is dead!  You have to visit the zoo to revive it!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' useItem is the one rule for items, the battle's too. It does nothing and returns False
        ' when there is none of the item left.
        If Not useItem(ITEM, CHICKENSELECTED) Then
            MsgBox("You do not have any of this item!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        PlayItemSound()
        doCaptions()
    End Sub

    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click
        PlayClickSound()
        ITEM += 1
        If ITEM = 8 Then ITEM = 0
        doCaptions()
    End Sub

    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click
        PlayClickSound()
        ITEM -= 1
        If ITEM = -1 Then ITEM = 7
        doCaptions()
    End Sub

    Private Sub doCaptions()
        picItem.Image = GraphicsForm.ImageItems.Images(ItemIcons(ITEM))
        lblItemName.Text = ItemNames(ITEM) & ":  " & Items(ITEM).ToString

        lblName.Text = ChickenName(CHICKENSELECTED)
        lblHealth.Text = "Health: " & ChickenHp(CHICKENSELECTED).ToString & " / " & ChickenHpMax(CHICKENSELECTED).ToString
        lblSkill.Text = "Skill: " & ChickenMp(CHICKENSELECTED).ToString & " / " & ChickenMpMax(CHICKENSELECTED).ToString
    End Sub

    Private Sub frmItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        PlayClickSound()
        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then Me.Dispose()
    End Sub

End Class

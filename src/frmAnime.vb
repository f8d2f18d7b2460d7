Public Class frmAnime

    Private Sub frmAnime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()

        Panel1.BackgroundImage = New Bitmap("background.jpg")

        ' One of the eight chickens, picked at random, runs across the PC's screen.
        picChicken.Image = GraphicsForm.ImageChicken.Images(RAND(0, 7))
        tmrAnime.Enabled = True
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' WS_EX_COMPOSITED, as on the other menus, so the transparent labels don't flicker.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub tmrAnime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAnime.Tick
        ' Each tick moves the chicken 8 pixels right and hops it up or down 4. Once it has left the
        ' screen on the right it comes in again from the left.
        picChicken.Left += 8
        If picChicken.Left > pnlScreen.Width Then picChicken.Left = -picChicken.Width
        If picChicken.Top = 24 Then picChicken.Top = 28 Else picChicken.Top = 24
    End Sub

    Private Sub lblReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReturn.Click, Panel1.Click, pnlScreen.Click, picChicken.Click
        PlayClickSound()
        Me.Dispose()
    End Sub

    Private Sub frmAnime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        PlayClickSound()
        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then Me.Dispose()
    End Sub

End Class

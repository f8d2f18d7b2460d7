Public Class frmScene

    ''' <summary>
    ''' The page on show. The intro has ten pages: 0 the welcome, 1 the tournaments, 2 to 8 the
    ''' seven trainers (HEROID 0 to 6) and 9 the send-off. Going past the last page closes the scene.
    ''' </summary>
    Private PAGE As Integer

    Private Sub frmScene_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()

        Panel1.BackgroundImage = New Bitmap("background.jpg")
        picFace.BackgroundImage = Panel1.BackgroundImage

        ' The title screen sets FightType to 0, the intro, before it opens the scene.
        If FightType = 0 Then doPage()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' WS_EX_COMPOSITED, as on the other menus, so the transparent labels don't flicker.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub lblNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNext.Click, Panel1.Click, lblText.Click, picFace.Click
        PlayClickSound()
        PAGE += 1
        doPage()
    End Sub

    Private Sub doPage()
        Select Case PAGE
            Case 0
                lblTitle.Text = "Chicken Fighters 2012"
                lblText.Text = "Every year the chicken fighters of the region meet to fight in its tournaments.  This year you are one of them."
            Case 1
                lblTitle.Text = "The Tournaments"
                lblText.Text = "Win the tournaments to gather the three medals.  The three medals will give you access to the final tournament."
            Case 2 To 8
                ' Page 2 is HEROID 0, each with its face and the bio GetTrainerAbilityDescription keeps.
                lblTitle.Text = CStr(Choose(PAGE - 1, "Frank", "Ryu", "Marlee", "Nina", "Jo", "Paula", "Kan"))
                lblText.Text = GetTrainerAbilityDescription(CByte(PAGE - 2), 0)
                picFace.Image = GraphicsForm.ImageHeroFaces.Images(PAGE - 2)
            Case 9
                lblTitle.Text = "Your Journey"
                lblText.Text = "Wander the world to capture chickens, train them, and learn the skills to succeed.  Good luck!"
                picFace.Image = Nothing
                lblNext.Text = "( Return )"
            Case Else
                Me.Dispose()
        End Select
    End Sub

    Private Sub frmScene_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyCANCEL closes the scene; any other key turns the page.
        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then
            PlayClickSound()
            Me.Dispose()
        Else
            lblNext_Click(sender, e)
        End If
    End Sub

End Class

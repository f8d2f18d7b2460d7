''' <summary>
''' A game menu form in which each clickable label plays a click sound, opens another form as a
''' modal dialog and disposes that dialog once it returns. A few choices also close the menu, either
''' always or depending on module-level flags read after the dialog closes. The flags are
''' USEDABILITY and DOSAVE, and whatFormDoILoad is set before quitting to the title.
''' </summary>
Public Class frmMenu


    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        PlayClickSound()
        ' Closes the menu without setting whatFormDoILoad, unlike the quit choice.
        Me.Dispose()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        PlayClickSound()
        Dim myOptions As New frmOptions
        myOptions.ShowDialog()
        ' A form shown with ShowDialog is only hidden when it closes, so it must be disposed here.
        myOptions.Dispose()

    End Sub

    Private Sub lbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl1.Click
        PlayClickSound()
        Dim Status As New frmStatusScreen
        Status.ShowDialog()
        Status.Dispose()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' ORs an extra extended style into the base defaults, keeping the bits they already
            ' set.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        PlayClickSound()
        Dim myArea As New frmSelectArea
        myArea.ShowDialog()
        myArea.Dispose()

        ' The flag is read only after the area dialog closes, so whatever it sets there decides
        ' whether the menu closes.
        If USEDABILITY = 1 Then
            Me.Dispose()
        End If
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        PlayClickSound()
        Dim ANSWER As Integer = MsgBox("Are you sure?  You will lose all progress unless you have saved!", MsgBoxStyle.OkCancel)

        ' Closing the box with Esc also returns Cancel, so only OK goes on to quit.
        If ANSWER = MsgBoxResult.Cancel Then Exit Sub
        ' Set before disposing so that code running after the menu closes can see which form comes
        ' next.
        whatFormDoILoad = "Title"

        Me.Dispose()

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        PlayClickSound()
        Dim WM As New frmWorldMap
        WM.ShowDialog()
        WM.Dispose()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        PlayClickSound()
        ' Reset first, so the menu closes only if DOSAVE is True when frmGame returns.
        DOSAVE = False
        Dim myGame As New frmGame
        myGame.ShowDialog()
        myGame.Dispose()
        If DOSAVE Then Me.Dispose()

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        PlayClickSound()
        ' The same game form opens here with DOSAVE True, but the menu stays open afterward.
        DOSAVE = True
        Dim myGame As New frmGame
        myGame.ShowDialog()
        myGame.Dispose()
    End Sub

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.CacheText, True)
        UpdateStyles()


        ' The relative path is resolved against the current working directory, so loading fails if
        ' the file isn't there.
        Panel1.BackgroundImage = New Bitmap("background.jpg")
        ' Binds to this bitmap instance, so it is freed with the form even if BackgroundImage
        ' changes later.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose
    End Sub

    Private Sub frmMenu_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' The sound plays for every key, not only for the one that closes the menu.
        PlayClickSound()
        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then
            Me.Dispose()

        End If
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        PlayClickSound()
        Dim myTutorial As New frmTutorial
        myTutorial.ShowDialog()
        myTutorial.Dispose()
    End Sub

End Class

' Title-screen menu in which each click plays the click sound and then either opens a modal form,
' disposing it once it closes, or records a choice in shared state and disposes this form. "New
' Game" and the map-creator entry set whatFormDoILoad before disposing. Load game resets DOSAVE
' first and disposes the title screen only if the value is True after frmGame closes. The intro
' scene is shown with FightType zeroed.
Imports System.ComponentModel

Public Class frmTitleScreen

    Public Sub New()
        ' Double buffering is requested before InitializeComponent creates the child controls.
        SetStyle(ControlStyles.DoubleBuffer, True)
        InitializeComponent()
    End Sub

    Private Sub picMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimize.Click
        Call PlayClickSound()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub frmTitleScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' CLEARMEMORY runs each time this form loads, before the paint styles are applied.
        Call CLEARMEMORY()

        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.CacheText, True)
        ' UpdateStyles applies the style bits set just above to the already-created window.
        UpdateStyles()
    End Sub
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim createP As CreateParams = MyBase.CreateParams
            ' The extra extended-style bit is ORed in, so the bits the base class set are kept.
            createP.ExStyle = createP.ExStyle Or 33554432
            Return createP
        End Get
    End Property

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Call PlayClickSound()
        System.Diagnostics.Process.Start("http:\\www.TeltaLin.com")
    End Sub

    'New Game
    Private Sub lblGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGame.Click
        Call PlayClickSound()
        ' The choice leaves this form only through whatFormDoILoad, which stays set after Dispose
        ' closes the screen.
        whatFormDoILoad = "New Game"
        Me.Dispose()
    End Sub
    'Exit Game
    Private Sub lblExitGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call PlayClickSound()
        End
    End Sub
    'Load game
    Private Sub lblLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLoad.Click
        Call PlayClickSound()
        ' DOSAVE is cleared first so that only what happens during the frmGame dialog decides
        ' whether the title screen closes; otherwise the menu stays open.
        DOSAVE = False
        Dim frmG As New frmGame
        Call frmG.ShowDialog()
        Call frmG.Dispose()

        If DOSAVE = True Then
            Call Me.Dispose()
        End If
    End Sub

    Private Sub lblArcade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblArcade.Click
        Call PlayClickSound()
        Dim frmarc As New frmArcade
        Call frmarc.ShowDialog()
        Call frmarc.Dispose()
    End Sub

    Private Sub lblMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMulti.Click
        Call PlayClickSound()
        Dim frmMult As New frmMultiplayer
        Call frmMult.ShowDialog()
        Call frmMult.Dispose()
    End Sub

    Private Sub lblExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExit.Click
        ' End stops the whole program at once, without the usual form closing events.
        Call PlayClickSound()
        End
    End Sub



    Private Sub lblOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOptions.Click
        Call PlayClickSound()
        Dim frmOpti As New frmOptions
        Call frmOpti.ShowDialog()
        Call frmOpti.Dispose()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Call PlayClickSound()
        Me.Cursor = Cursors.WaitCursor

        ' LoadMap(1) runs synchronously under the wait cursor, and a second click sound marks when
        ' it has finished.
        Call LoadMap(1)

        Me.Cursor = Cursors.Default
        Call PlayClickSound()

        whatFormDoILoad = "MapCreator"
        Me.Dispose()
    End Sub

    Private Sub lblViewIntro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblViewIntro.Click
        Call PlayClickSound()
        Dim frmSce As New frmScene
        FightType = 0
        Call frmSce.ShowDialog()
        Call frmSce.Dispose()
    End Sub
End Class

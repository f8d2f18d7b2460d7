''' <summary>
''' The program's start: the splash screen, then whichever form the last one named in
''' whatFormDoILoad. Each form ends itself with Dispose, or the whole program with End.
''' </summary>
Module Startup
    Private visibleFormCount As Integer

    Public Sub Main()
        Application.EnableVisualStyles()
        AddHandler Application.Idle, AddressOf EnableTopForm
        Application.Run(New frmSplashScreen)
        Do
            Select Case whatFormDoILoad
                Case "Map"
                    Application.Run(New frmMap)
                Case "MapCreator"
                    Application.Run(New frmMapCreator)
                Case "New Game"
                    NewGame()
                    Application.Run(New frmMap)
                Case Else
                    Application.Run(New frmTitleScreen)
            End Select
        Loop
    End Sub

    ''' <summary>
    ''' Under Mono a dialog that closes itself with Dispose leaves the form that opened it disabled,
    ''' and an input box leaves it without the keyboard, so once a dialog has closed and the program
    ''' is idle the form on top is enabled and focused again.
    ''' </summary>
    Private Sub EnableTopForm(ByVal sender As Object, ByVal e As EventArgs)
        Dim visibleForms As List(Of Form) = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).ToList()
        If visibleForms.Count > 0 AndAlso visibleForms.Count < visibleFormCount Then
            visibleForms.Last().Enabled = True
            visibleForms.Last().Focus()
        End If
        visibleFormCount = visibleForms.Count
    End Sub

    ''' <summary>
    ''' Clears the last game and puts Frank at the starting point that frmSelectArea names,
    ''' with TALK 0 so the map shows its welcome text.
    ''' </summary>
    Public Sub NewGame()
        Dim z As Byte
        CLEARMEMORY()
        For z = 0 To 7
            Items(z) = 0
        Next
        For z = 0 To 11
            chickenWins(z) = 0
            chickenLosses(z) = 0
            chickenForfeits(z) = 0
        Next
        FORFIETS = 0
        HEROID = 0
        HERONAME = "Frank"
        TrainerAbilities(0) = GetTrainerAbilityDescription(HEROID, 1)
        TrainerAbilities(1) = GetTrainerAbilityDescription(HEROID, 2)
        TrainerAbilities(2) = GetTrainerAbilityDescription(HEROID, 3)
        LoadMap(1)
        MapLayer = 1
        HeroX = 395
        HeroY = 297
        AREA = 0
        SONG = 20
        doMusic(SONG)
        TALK = 0
    End Sub
End Module

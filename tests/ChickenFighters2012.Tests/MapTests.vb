''' <summary>
''' Plays a new game on the shipped map through frmMap's handlers and checks the starting state, the
''' map data, chest looting, door screens and a save and reload through frmGame. NewMap runs NewGame
''' in the output folder and loads the map form. Press feeds that form a key followed by one
''' move-timer tick. Doors open their screens with ShowDialog, which blocks, so the closer timer
''' closes each modal form from inside that dialog's message loop. It records each form's type in
''' opened, which the door test compares in order.
''' </summary>
Public Class MapTests
    ''' <summary>
    ''' Ticks keep arriving while a door's ShowDialog blocks the caller, because the modal loop
    ''' still dispatches timer messages.
    ''' </summary>
    Private WithEvents closer As Timer
    Private opened As New List(Of String)

    ' Closes the screen a door opens (ShowDialog) and notes its type.
    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        ' Copied to a list first, because closing a form removes it from OpenForms while the loop
        ' is still walking it.
        For Each openForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If openForm.Modal Then
                opened.Add(openForm.GetType().Name)
                openForm.Close()
            End If
        Next
    End Sub

    ' A new game on the shipped map, and the map screen loaded as Startup shows it.
    Private Function NewMap() As frmMap
        ' Set first so relative file paths used by NewGame and the map load resolve against the
        ' output folder.
        Environment.CurrentDirectory = Application.StartupPath
        Startup.NewGame()
        ' The Space presses below count as the action key only because KeyACTION is set to Space
        ' here.
        KeyACTION = Keys.Space
        Dim map As New frmMap
        CallMember(map, "frmMap_Load", map, EventArgs.Empty)
        Return map
    End Function

    Private Sub Press(ByVal map As frmMap, ByVal key As Keys)
        ' Key handler first, then one tick of the move timer; the asserts after each Press rely on
        ' both having run in that order.
        CallMember(map, "frmMap_KeyDown", map, New KeyEventArgs(key))
        CallMember(map, "tmrMoveHero_Tick", map, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub NewGamePutsFrankAtTheStartingPointWithTheWelcomeText()
        ' Values set before NewGame, so the asserts below show it clears cash, items, forfeits,
        ' wins, chicken names and TALK.
        CASH = 500 : Items(3) = 9 : FORFIETS = 4 : chickenWins(2) = 7 : ChickenName(0) = "Old" : TALK = 3

        Using map As frmMap = NewMap()
            Assert.Equal("Frank", HERONAME)
            Assert.Equal(New Integer() {395, 297, 1, 0, 20}, New Integer() {HeroX, HeroY, MapLayer, AREA, SONG})
            Assert.Equal(New Integer() {0, 0, 0, 0}, New Integer() {CASH, Items(3), FORFIETS, chickenWins(2)})
            Assert.Equal("", ChickenName(0))
            ' TALK 0 made the map show the welcome text, once.
            Assert.Equal(1, TALK)
            Assert.Equal(GetTrainerAbilityDescription(0, 3), TrainerAbilities(2))
            Assert.StartsWith("Welcome to Chicken Fighters 2012!", map.lblTalk.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheShippedMapHoldsTheDoorsLadderObjectsAndThe350Chests()
        ' LoadMap(1) alone reads the shipped map into mapTiles; the third index is the layer, and
        ' plane 0 of the last index holds the door and ladder tiles checked here.
        LoadMap(1)

        ' Tournament and judge, inn, equipment, items, zoo above the start; the ladder to layer 0.
        Assert.Equal(New Integer() {117, 120, 118, 119, 121, 122, 4, 4},
                     New Integer() {mapTiles(395, 295, 1, 0), mapTiles(396, 295, 1, 0), mapTiles(390, 295, 1, 0), mapTiles(388, 295, 1, 0),
                                    mapTiles(386, 295, 1, 0), mapTiles(384, 295, 1, 0), mapTiles(398, 297, 1, 0), mapTiles(398, 297, 0, 0)})
        Assert.Equal(New Integer() {117, 117, 117, 120, 97, 109, 85},
                     New Integer() {mapTiles(230, 116, 0, 0), mapTiles(206, 198, 3, 0), mapTiles(327, 70, 1, 0), mapTiles(326, 70, 1, 0),
                                    mapTiles(380, 299, 1, 0), mapTiles(381, 299, 1, 0), mapTiles(382, 299, 1, 0)})
        Using status As New frmStatusScreen
            CallMember(status, "frmStatusScreen_Load", status, EventArgs.Empty)
            Assert.Equal("You have found 0 out of 350 treasure chests.", status.lblChests.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FacingAChestAndPressingActionTakesItsRubiesAndEmptiesIt()
        Using map As frmMap = NewMap()
            ' From (389,298), moveDirection 3 faces the cell below, (389,299), where plane 1 of
            ' the shipped map holds a chest.
            HeroX = 389 : HeroY = 298 : moveDirection = 3
            Press(map, Keys.Space)

            Assert.InRange(CASH, 3, 6)
            Assert.Equal("I found " & CASH & " rubies!", map.lblTalk.Text)
            ' The looted chest is written back as 0 in the chest plane.
            Assert.Equal(0, mapTiles(389, 299, 1, 1))
        End Using
    End Sub

    <Fact>
    Public Sub ActionFacingUpUnderADoorOpensItsScreen()
        opened.Clear()
        ' Started before the first Press, because Press does not return until the screen it opens
        ' is closed.
        closer = New Timer With {.Interval = 100}
        closer.Start()
        Using map As frmMap = NewMap()
            ' X 395, 390 and 384 are the tournament, inn and zoo doors in the shipped-map asserts,
            ' which fixes the expected order of opened.
            For Each doorX As Integer In New Integer() {395, 390, 384}
                HeroX = doorX : HeroY = 297 : moveDirection = 1
                Press(map, Keys.Space)
            Next
        End Using
        closer.Stop()

        Assert.Equal(New String() {"frmTournamentScreen", "frmInn", "frmZooMenu"}, opened.ToArray())
        Assert.Equal(21, BATTLEARENA)
    End Sub

    <Fact>
    Public Sub ASavedGameLoadsBackWithItsChestsAndSkills()
        AnswerMessageBoxes()
        Environment.CurrentDirectory = Application.StartupPath
        Startup.NewGame()
        ' The chest at (389,299) is emptied before saving, so the reload must bring back that
        ' emptied state.
        HeroX = 12 : CASH = 77 : mapTiles(389, 299, 1, 1) = 0
        ChickenName(0) = "Aqua" : ChickenSpecial4(0) = "Focus"
        ChickenName(1) = "Rainbow" : ChickenSpecial4(1) = "Randm" : ChickenSpecial6(1) = "Randm"
        ChickenRank(0) = 1 : ChickenRank(1) = 1
        ' With DOSAVE True the lbl1 slot saves; with it False below, the same slot loads.
        DOSAVE = True
        Dim game As New frmGame
        CallMember(game, "frmGame_Load", game, EventArgs.Empty)
        CallMember(game, "MyButtonEvent", game.lbl1, EventArgs.Empty)

        ' NewGame wipes the hero, cash and chests again, so every value asserted afterwards must
        ' come from the save file.
        Startup.NewGame()
        DOSAVE = False
        game = New frmGame
        CallMember(game, "frmGame_Load", game, EventArgs.Empty)
        CallMember(game, "MyButtonEvent", game.lbl1, EventArgs.Empty)

        ' The emptied chest stays 0 after the reload, while the chest beside it keeps the map's
        ' value.
        Assert.Equal(New Integer() {12, 77, 0, 2}, New Integer() {HeroX, CASH, mapTiles(389, 299, 1, 1), mapTiles(390, 299, 1, 1)})
        Assert.Equal(GetChickenAbilityDescription(2, 1), ChickenSpecial1(0))
        Assert.Equal(GetChickenAbilityDescription(6, 1), ChickenSpecial1(1))
        Assert.Equal(GetChickenAbilityDescription(6, 3), ChickenSpecial3(1))
        Assert.Equal("Map", whatFormDoILoad)
        ' No Game.sv1.bak is left in the Save folder after the save and load.
        Assert.False(File.Exists(Path.Combine(Application.StartupPath, "Save", "Game.sv1.bak")))
    End Sub
End Class

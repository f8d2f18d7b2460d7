''' <summary>
''' The screens reached from the title, the map and its menu: arcade, options, status, zoo, breeding,
''' inn, shops, select area, world map and the menu's quit. Each starts from a cleared game.
''' </summary>
Public Class ScreensTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so this runs before every test: globals cleared,
    ''' items 0 to 7 zeroed, sound and MIDI off, and KeyCANCEL set to 27, the value of Keys.Escape.
    ''' </summary>
    Public Sub New()
        Environment.CurrentDirectory = Application.StartupPath
        CLEARMEMORY()
        For z As Integer = 0 To 7 : Items(z) = 0 : Next
        EnableMidi = 0 : EnableSound = 0 : KeyCANCEL = 27
    End Sub

    ''' <summary>
    ''' HpMax and MpMax are always 100 here; hp defaults to 10, and hp 0 gives a dead chicken.
    ''' </summary>
    Private Shared Sub GiveChicken(ByVal slot As Integer, ByVal name As String, ByVal type As Integer, ByVal rank As Integer, Optional ByVal hp As Integer = 10)
        ChickenName(slot) = name : ChickenType(slot) = type : ChickenRank(slot) = rank
        ChickenHp(slot) = hp : ChickenHpMax(slot) = 100 : ChickenMpMax(slot) = 100
    End Sub

    ''' <summary>Runs act on the next shown form of exactly type T (a dialog the screen opens), from its own message loop.</summary>
    Private Shared Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        ' Must be started before the click that opens the dialog, because ShowDialog blocks the
        ' caller while ticks keep arriving inside the dialog's message loop.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 ' The type is compared exactly, so WhenShown(Of Form) skips the
                                 ' game's own form classes and matches only a plain Form; Visible
                                 ' skips forms built but not yet shown.
                                 Dim shown As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType() Is GetType(T) AndAlso f.Visible)
                                 If shown Is Nothing Then Exit Sub
                                 ' Disposed before act so the action runs only once, even when act
                                 ' opens another dialog that pumps more ticks.
                                 tmr.Dispose()
                                 act(DirectCast(shown, T))
                             End Sub
        tmr.Start()
    End Sub

    ''' <summary>Types answer into the next InputBox and presses OK.</summary>
    Private Shared Sub AnswerInputBox(ByVal answer As String)
        WhenShown(Of Form)(Sub(box)
                               ' The first TextBox takes the answer; setting DialogResult on a
                               ' modal form closes it and ends its ShowDialog.
                               box.Controls.OfType(Of TextBox)().First().Text = answer
                               box.DialogResult = DialogResult.OK
                           End Sub)
    End Sub

    <Fact>
    Public Sub ArcadeSavesItsSetUpToArcadeIniAndLoadsItBack()
        Dim arcadeFile As String = Path.Combine(Application.StartupPath, "Configuration", "arcade.ini")
        ' Deleted so the first Load finds no file and shows the no-file message.
        If File.Exists(arcadeFile) Then File.Delete(arcadeFile)
        AnswerMessageBoxes()
        Using arcade As New frmArcade
            arcade.Show()
            Click(arcade, "lblLoad_Click")
            Assert.Equal({"No file exists...please save one first..."}, MessagesShown)

            Click(arcade, "picTileArrowLeft_Click")
            Click(arcade, "picTileArrowRight2_Click")
            Click(arcade, "picTileArrowLeft24_Click")
            Click(arcade, "picTileArrowLeft3_Click")
            arcade.cboRank.SelectedIndex = 3
            arcade.cboType.SelectedIndex = 2
            Click(arcade, "lblSave_Click")
        End Using
        ' lblSave writes a header line and nine value lines, the file the second form's Load reads
        ' back.
        Assert.Equal({"[ARCADE MODE SETTINGS]", "6", "7", "1", "2", "3", "0", "2", "0", "0"}, File.ReadAllLines(arcadeFile))

        Using arcade As New frmArcade
            arcade.Show()
            ' A new frmArcade starts with HERONAME Frank; Load then restores the trainer, Kan with
            ' HEROID 6, and both combo choices.
            Assert.Equal("Frank", HERONAME)
            Click(arcade, "lblLoad_Click")
            Assert.Equal(3, arcade.cboRank.SelectedIndex)
            Assert.Equal(2, arcade.cboType.SelectedIndex)
            Assert.Equal("Kan", HERONAME)
            Assert.Equal(6, HEROID)
        End Using
    End Sub

    <Fact>
    Public Sub ArcadeOkOpensTheBattleOnTheSetUpAndCountsItsEnd()
        AnswerMessageBoxes()
        Using arcade As New frmArcade
            arcade.Show()
            Click(arcade, "picTileArrowRight_Click")
            arcade.cboRank.SelectedIndex = 9
            arcade.cboEquipment.SelectedIndex = 4
            arcade.cboItems.SelectedIndex = 4
            arcade.cboType.SelectedIndex = 1
            Dim opening As String = ""
            ' Registered before lblOk_Click, because the battle opens as a dialog and the click
            ' would not return until it closes; forfeit ends it.
            WhenShown(Of frmBattle)(Sub(battle)
                                        opening = battle.lblRank.Text & " " & battle.lblWeapon1.Text & " " & battle.lblChickenName1.Text
                                        CallMember(battle, "forfeit")
                                    End Sub)
            Click(arcade, "lblOk_Click")
            ' Rank index 9 shows as rank 50 and equipment index 4 as the Mystic weapon, on chicken
            ' 0.
            Assert.Equal("Rank: 50 Mystic " & ChickenName(0), opening)
        End Using
        ' A rank 50 Arctic chicken is grown to its caps.
        Assert.Equal({1, 150, 80, 150}, {ChickenType(0), ChickenHpMax(0), ChickenMpMax(0), ChickenHp(0)})
        ' The one forfeit is counted in FORFIETS and chickenForfeits(0); Items(0), zeroed in the
        ' constructor, ends at 12 after the set-up with items index 4.
        Assert.Equal({30, 1, 1, 12}, {CInt(FightType), FORFIETS, chickenForfeits(0), Items(0)})
        Assert.Equal("You have forfeited the match!", MessagesShown.Single())
    End Sub

    <Fact>
    Public Sub OptionsOkWritesConfigIniAsTheSplashDoesAndLoadConfigReadsItBack()
        Dim configFile As String = Path.Combine(Application.StartupPath, "Configuration", "config.ini")
        AnswerMessageBoxes()
        ' Defaults then OK writes the very file the splash writes on a first start.
        Using options As New frmOptions
            options.Show()
            Click(options, "lblDefaults_Click")
            Click(options, "lblOK_Click")
        End Using
        Dim written As String() = File.ReadAllLines(configFile)
        Using splash As New frmSplashScreen
            ' CreateConfigINI writes the first-start file; matching it line by line with the file
            ' from Defaults and OK shows both write the same thing.
            CallMember(splash, "CreateConfigINI")
        End Using
        Assert.Equal(File.ReadAllLines(configFile), written)

        ' Chosen keys, wallpaper, colours and switches come back through LoadConfig.
        Using options As New frmOptions
            options.Show()
            ' FindString picks the entry starting "A  - ", which LoadConfig reads back as
            ' KeyACTION 65, the value of Keys.A.
            options.cboAction.SelectedIndex = options.cboAction.FindString("A  - ")
            ' The Scroll handler gets NewValue 5 and Value is set to 5 as well, so TilePaper
            ' becomes 5 whichever the form reads.
            CallMember(options, "scrollSelectTile_Scroll", options.scrollSelectTile, New ScrollEventArgs(ScrollEventType.SmallIncrement, 5))
            options.scrollSelectTile.Value = 5
            ' 300 is outside a colour's range and comes back clamped to 255.
            options.txtForeGreen.Text = "300"
            ' A SmallDecrement scroll with NewValue 12 sets the back red to 12.
            CallMember(options, "scrollBackRed_Scroll", options.scrollBackRed, New ScrollEventArgs(ScrollEventType.SmallDecrement, 12))
            options.chkSound.Checked = False
            Click(options, "lblOK_Click")
        End Using
        ' The globals are cleared before LoadConfig so each asserted value must come from the
        ' file; EnableMidi, set to 0 here, reads back as 1.
        KeyACTION = 0 : TilePaper = 0 : DialogColor(1) = 0 : DialogColor(3) = 0 : EnableSound = 1 : EnableMidi = 0
        LoadConfig()
        Assert.Equal({65, 5, 255, 12, 0, 1, 1}, {KeyACTION, TilePaper, DialogColor(1), DialogColor(3), EnableSound, EnableMidi, EnableWallpaper})
        Assert.Empty(MessagesShown)
    End Sub

    <Fact>
    Public Sub StatusScreenOpensAChickenBrowsesItAndWritesTheReport()
        GiveChicken(0, "Bobo", 3, 4)
        GiveChicken(1, "Kiki", 5, 2)
        chickenWins(1) = 3
        HERONAME = "Frank" : CASH = 77
        AnswerMessageBoxes()
        Using status As New frmStatusScreen
            ' Show raises Load, which fills lblCash from CASH.
            status.Show()
            Assert.Equal("You have 77 rubies.", status.lblCash.Text)
            Dim seen As New List(Of String)
            WhenShown(Of frmChickenStatus)(Sub(chickenStatus)
                                               seen.Add(chickenStatus.lblName.Text)
                                               Click(chickenStatus, "picTileArrowRight_Click")
                                               seen.Add(chickenStatus.lblName.Text & " " & chickenStatus.lblType.Text & " " & chickenStatus.lblWins.Text)
                                               Click(chickenStatus, "picTileArrowRight_Click")
                                               seen.Add(chickenStatus.lblName.Text)
                                               Click(chickenStatus, "lblOk_Click")
                                           End Sub)
            ' The picture opens the status dialog on Bobo in slot 0; two right arrows go to Kiki
            ' and then wrap back to Bobo, as only two chickens exist.
            Click(status, "picChicken1_Click")
            ' Kiki's type 5 shows as Demon, with the 3 wins set above.
            Assert.Equal({"Bobo", "Kiki Type:  Demon This chicken has 3 wins, 0 forfiets, 0 losses.", "Bobo"}, seen)
            ' Called with no link; it writes report.html in the output folder and shows a message
            ' starting "Report generated.".
            CallMember(status, "lblReport_LinkClicked", status, New LinkLabelLinkClickedEventArgs(Nothing))
        End Using
        Dim report As String = File.ReadAllText(Path.Combine(Application.StartupPath, "report.html"))
        Assert.Contains("Cash:  77", report)
        Assert.Contains("Name:  Kiki", report)
        ' Bobo's type 3 is written as Earth.
        Assert.Contains("Type:  Earth", report)
        Assert.StartsWith("Report generated.", MessagesShown.Single())
    End Sub

    <Fact>
    Public Sub ZooRenamesOnlyToTenLettersOrLess()
        GiveChicken(0, "Bobo", 3, 4)
        AnswerMessageBoxes()
        Using zoo As New frmZooMenu
            zoo.Show()
            ' "R2D2" fails the letters-only check and "Abcdefghijk" has 11 letters; each refusal
            ' leaves the name Bobo.
            For Each refused As String In {"R2D2", "Abcdefghijk"}
                AnswerInputBox(refused)
                CallMember(zoo, "MyButtonEvent", zoo.lblRecords, EventArgs.Empty)
            Next
            Assert.Equal({"You may only use characters in the name!", "It must be 10 characters or less!"}, MessagesShown)
            Assert.Equal("Bobo", ChickenName(0))
            ' Spaces at both ends are trimmed, leaving the 9 letters of Henrietta, which are
            ' accepted.
            AnswerInputBox("  Henrietta ")
            CallMember(zoo, "MyButtonEvent", zoo.lblRecords, EventArgs.Empty)
            Assert.Equal("Henrietta", ChickenName(0))
            Assert.Equal("Henrietta", zoo.lblName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZooHospitalRevivesOnlyTheDeadAndTheSlaughterhousePaysAndKeepsTheRosterPacked()
        GiveChicken(0, "Bobo", 3, 4)
        GiveChicken(1, "Kiki", 5, 6, hp:=0)
        GiveChicken(2, "Poko", 0, 2)
        CASH = 10
        AnswerMessageBoxes()
        Using zoo As New frmZooMenu
            zoo.Show()
            ' Bobo is alive, so the hospital refuses.
            CallMember(zoo, "MyButtonEvent", zoo.lblHospital, EventArgs.Empty)
            Assert.Equal("How can you revive a chicken that even isnt dead?", MessagesShown.Last())
            Click(zoo, "picTileArrowRight_Click")
            CASH = 5
            ' Reviving costs the chicken's rank: Kiki is rank 6, so 5 rubies are short and 10
            ' leave 4; HP comes back as 1.
            CallMember(zoo, "MyButtonEvent", zoo.lblHospital, EventArgs.Empty)
            Assert.Equal("You do not have enough money!", MessagesShown.Last())
            Assert.Equal({5, 0}, {CASH, ChickenHp(1)})
            CASH = 10
            CallMember(zoo, "MyButtonEvent", zoo.lblHospital, EventArgs.Empty)
            Assert.Equal({4, 1}, {CASH, ChickenHp(1)})

            ' The last chicken goes alone; one before others closes the gap.
            Click(zoo, "picTileArrowRight_Click")
            CallMember(zoo, "MyButtonEvent", zoo.lblSlaughter, EventArgs.Empty)
            Assert.Equal({"Bobo", "Kiki", ""}, {ChickenName(0), ChickenName(1), ChickenName(2)})
            CallMember(zoo, "MyButtonEvent", zoo.lblSlaughter, EventArgs.Empty)
            ' Selling pays 3 rubies per rank: Poko (rank 2) gave 6 and Bobo (rank 4) gave 12,
            ' added to the 4 left after the revive.
            Assert.Equal(4 + 6 + 12, CASH)
            ' Bobo's sale moves Kiki from slot 1 up to slot 0.
            Assert.Equal({"Kiki", ""}, {ChickenName(0), ChickenName(1)})
            Assert.Equal("Kiki", zoo.lblName.Text)

            ' Breeding needs two chickens; the lone one can still be sold.
            CallMember(zoo, "MyButtonEvent", zoo.lblBreed, EventArgs.Empty)
            Assert.Equal("You must have two chickens in order to breed.", MessagesShown.Last())
            CallMember(zoo, "MyButtonEvent", zoo.lblSlaughter, EventArgs.Empty)
            ' Kiki, rank 6, sells for 18, bringing cash to 40 and leaving no chickens.
            Assert.Equal({40, 0}, {CASH, CInt(getChickenCount())})
        End Using
    End Sub

    <Fact>
    Public Sub ZooShowsTheChickenBrowsedToInItsStatusAndRevivesTheOneItCharges()
        ' Clucky's 80 HP is checked at the end to show the revive touched only Max.
        GiveChicken(0, "Clucky", 3, 4, hp:=80)
        GiveChicken(1, "Max", 5, 4, hp:=0)
        CASH = 10
        AnswerMessageBoxes()
        Using zoo As New frmZooMenu
            zoo.Show()
            WhenShown(Of frmChickenStatus)(Sub(chickenStatus)
                                               Click(chickenStatus, "picTileArrowRight_Click")
                                               Click(chickenStatus, "lblOk_Click")
                                           End Sub)
            ' The status dialog opened from the zoo's picture is moved on to Max, and the zoo
            ' keeps that chicken as its choice afterwards.
            Click(zoo, "picChicken_Click")
            Assert.Equal("Max", zoo.lblName.Text)
            CallMember(zoo, "MyButtonEvent", zoo.lblHospital, EventArgs.Empty)
        End Using
        ' Max is rank 4, so the revive asks 4 rubies and cash goes from 10 to 6.
        Assert.Equal("Are you sure you want to revive:  Max for 4 rubies?", MessagesShown.Single())
        Assert.Equal({6, 80, 1}, {CASH, ChickenHp(0), ChickenHp(1)})
    End Sub

    <Fact>
    Public Sub BreedingRefusesBadPairsAndGivesTheChildTheStatsOfItsType()
        For slot As Integer = 0 To 7
            GiveChicken(slot, "Parent", 3, 2)
        Next
        ' Slot 7 is made robotic (type 7) for the robotic refusal.
        ChickenType(7) = 7
        CASH = 5
        AnswerMessageBoxes()
        Using breed As New frmBreed
            breed.Show()
            ' With 5 rubies the first breed is refused for money.
            Click(breed, "lblBreed_Click")
            ' Right, left, left moves the second parent onto the first parent's slot.
            Click(breed, "picTileArrowRight2_Click")
            Click(breed, "picTileArrowLeft2_Click")
            Click(breed, "picTileArrowLeft2_Click")
            ' Cash is still 5, yet this refusal is for the same chicken, so that check runs before
            ' the money check.
            Click(breed, "lblBreed_Click")
            ' One more left arrow reaches the robotic slot 7.
            Click(breed, "picTileArrowLeft2_Click")
            Click(breed, "lblBreed_Click")
            Assert.Equal({"You do not have enough money!", "You cannot breed the same chicken together!", "You cannot breed Robotic chickens!"}, MessagesShown)
        End Using

        ' The child comes in slot 8, an Earth chicken like both parents; an egg only costs.
        Do
            ' Each breed costs all 12 rubies, whether it gives a chick or only an egg; the loop
            ' ends once a ninth chicken exists.
            CASH = 12
            Using breed As New frmBreed
                breed.Show()
                Click(breed, "lblBreed_Click")
            End Using
            Assert.Equal(0, CASH)
        Loop Until getChickenCount() = 9
        ' The child is Earth like its parents and starts at rank 1, with small stats and full HP.
        Assert.Equal({3, 1}, {ChickenType(8), ChickenRank(8)})
        Assert.InRange(ChickenPower(8), 1, 2)
        Assert.InRange(ChickenHpMax(8), 4, 6)
        Assert.InRange(ChickenMpMax(8), 2, 3)
        Assert.InRange(ChickenDefense(8), 0, 1)
        Assert.InRange(ChickenSpeed(8), 1, 2)
        Assert.Equal(ChickenHpMax(8), ChickenHp(8))
    End Sub

    <Fact>
    Public Sub InnRefusesShortCashAndChargesByRank()
        ' Bobo is rank 10 with 5 of 100 HP.
        GiveChicken(0, "Bobo", 3, 10, hp:=5)
        CASH = 3
        AnswerMessageBoxes()
        Using inn As New frmInn
            inn.Show()
            ' The shower costs 4; 3 rubies are short, so cash and HP stay as they were.
            Assert.Equal("( Shower (+10 hp) - $4 )", inn.lblShower.Text)
            CallMember(inn, "MyButtonEvent", inn.lblShower, EventArgs.Empty)
            Assert.Equal("You dont have enough rubies!", MessagesShown.Last())
            Assert.Equal({3, 5}, {CASH, ChickenHp(0)})

            CASH = 40
            CallMember(inn, "MyButtonEvent", inn.lblMassage, EventArgs.Empty)
            ' The massage costs 30 (40 leaves 10) and fills HP and MP to their maximum of 100.
            Assert.Equal({10, 100, 100}, {CASH, ChickenHp(0), ChickenMp(0)})
            CallMember(inn, "MyButtonEvent", inn.lblBath, EventArgs.Empty)
            ' A bath at full health is refused and charges nothing.
            Assert.Equal("This chicken does not need to be healed", MessagesShown.Last())
            Assert.Equal(10, CASH)
        End Using
    End Sub

    <Fact>
    Public Sub EquipmentShopRefusesShortCashOwnedTiersAndLowLevelsAndCharges()
        GiveChicken(0, "Bobo", 3, 5)
        CASH = 20
        AnswerMessageBoxes()
        Using shop As New frmBuyEquipment
            shop.Show()
            ' 20 rubies cannot pay for leather claws.
            CallMember(shop, "MyButtonEvent", shop.lblClaw1, EventArgs.Empty)
            CASH = 300
            ' The first buy asks and charges 35; buying the same claws again is refused as already
            ' owned.
            CallMember(shop, "MyButtonEvent", shop.lblClaw1, EventArgs.Empty)
            CallMember(shop, "MyButtonEvent", shop.lblClaw1, EventArgs.Empty)
            ' Light armor needs level 12 and Bobo is rank 5, so it is refused after the question
            ' with nothing charged; the leather helmet then costs 15, and 300 - 35 - 15 = 250.
            CallMember(shop, "MyButtonEvent", shop.lblArmor2, EventArgs.Empty)
            CallMember(shop, "MyButtonEvent", shop.lblHelmet1, EventArgs.Empty)
            Assert.Equal({"You do not have enough money!", "Buy leather claws for your chicken?", "You already have something equal or better!",
                          "Buy light armor for your chicken?", "Your chicken must be at least level 12 to use this!", "Buy leather helmet for your chicken?"}, MessagesShown)
            Assert.Equal({300 - 35 - 15, 1, 0, 1}, {CASH, ChickenWeapon(0), ChickenArmor(0), ChickenHelmet(0)})
            Assert.Equal("Cash On Hand:  250", shop.lblCash.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EquipmentShopsPictureOpensTheChickenItShows()
        GiveChicken(0, "Clucky", 3, 4)
        GiveChicken(1, "Max", 5, 4)
        ' CHICKENSELECTED points at Max, yet the dialog opens on Clucky, the chicken the shop's
        ' picture shows.
        CHICKENSELECTED = 1
        Dim seen As String = ""
        Using shop As New frmBuyEquipment
            shop.Show()
            WhenShown(Of frmChickenStatus)(Sub(chickenStatus)
                                               seen = chickenStatus.lblName.Text
                                               Click(chickenStatus, "lblOk_Click")
                                           End Sub)
            Click(shop, "picChicken_Click")
        End Using
        Assert.Equal("Clucky", seen)
    End Sub

    <Fact>
    Public Sub MapEditorReadsEachChestUnderThePointerAndKeepsTheBrushAfterTheWholeMapView()
        Dim chests As New List(Of String)
        MapLayer = 0
        Using editor As New frmMapCreator
            editor.Show()
            ' Each kind of the right-click list put in the top left cell, then read under the pointer.
            CallMember(editor, "Map_MouseMove", editor.Map, New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
            ' Right-click entries 2 to 13 place each chest kind; the move after each one refreshes
            ' lblChestsType so it can be read back.
            For index As Integer = 2 To 13
                editor.cboRightClick.SelectedIndex = index
                CallMember(editor, "Map_MouseDown", editor.Map, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
                CallMember(editor, "Map_MouseMove", editor.Map, New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
                chests.Add(editor.lblChestsType.Text)
            Next
            editor.cboRightClick.SelectedIndex = 1
            CallMember(editor, "Map_MouseDown", editor.Map, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
            Assert.Equal({"2 to 6 rubies", "10 to 15 rubies", "25 to 40 rubies", "Seed", "Prozac", "Berry", "Blue Potion", "Yellow Potion",
                          "Purple Potion", "Green Potion", "Red Potion", "Empty"}, chests)

            ' Tile 20 chosen with the right arrow, the map viewed, then painted in the second cell.
            Dim corner As Byte = mapTiles(399, 299, 0, 0)
            Dim cell As Byte = mapTiles(1, 0, 0, 0)
            mapTiles(399, 299, 0, 0) = 0
            ' Holding the right arrow over 20 hover ticks steps the chosen tile to 20, and MouseUp
            ' stops the stepping.
            CallMember(editor, "picTileArrowRight_MouseDown", editor.picTileArrowRight, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            For tile As Integer = 1 To 20
                Click(editor, "tmrTileHoovers_Tick")
            Next
            CallMember(editor, "picTileArrowRight_MouseUp", editor.picTileArrowRight, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Click(editor, "picViewEntireMap_Click")
            ' After the whole-map view, x 40 falls in column 1 with 36-pixel cells (40 \ 36 = 1),
            ' so the paint lands on (1,0).
            CallMember(editor, "Map_MouseMove", editor.Map, New MouseEventArgs(MouseButtons.None, 0, 40, 0, 0))
            CallMember(editor, "Map_MouseDown", editor.Map, New MouseEventArgs(MouseButtons.Left, 1, 40, 0, 0))
            Assert.Equal(20, CInt(mapTiles(1, 0, 0, 0)))
            ' A second click without a move paints the same cell again.
            Dim lastCell As Byte = mapTiles(19, 14, 0, 0)
            mapTiles(19, 14, 0, 0) = 0
            ' With no move before this second click, the pointer cell is still (1,0), and (19,14)
            ' stays 0.
            CallMember(editor, "Map_MouseDown", editor.Map, New MouseEventArgs(MouseButtons.Left, 1, 40, 0, 0))
            Assert.Equal({20, 0}, {CInt(mapTiles(1, 0, 0, 0)), CInt(mapTiles(19, 14, 0, 0))})
            mapTiles(399, 299, 0, 0) = corner : mapTiles(1, 0, 0, 0) = cell : mapTiles(19, 14, 0, 0) = lastCell

            ' A fountain piece picked up and put on the last page's row 13 has no room below for the rest.
            Dim fountainCell As Byte = mapTiles(0, 298, 0, 0)
            mapTiles(0, 298, 0, 0) = 37
            ' y 13 * 36 = 468 is row 13 of this page.
            Click(editor, "picPageUp_Click")
            CallMember(editor, "Map_MouseMove", editor.Map, New MouseEventArgs(MouseButtons.None, 0, 0, 13 * 36, 0))
            editor.cboRightClick.SelectedIndex = 0
            ' Right-click entry 0 picks the piece up; the left click then cannot place the whole
            ' fountain, so the cell keeps 37.
            CallMember(editor, "Map_MouseDown", editor.Map, New MouseEventArgs(MouseButtons.Right, 1, 0, 13 * 36, 0))
            CallMember(editor, "Map_MouseDown", editor.Map, New MouseEventArgs(MouseButtons.Left, 1, 0, 13 * 36, 0))
            Assert.Equal(37, CInt(mapTiles(0, 298, 0, 0)))
            mapTiles(0, 298, 0, 0) = fountainCell
        End Using
    End Sub

    <Fact>
    Public Sub ItemShopRefusesShortCashAndFullStacksAndCharges()
        CASH = 1
        Items(1) = 99
        AnswerMessageBoxes()
        Using shop As New frmBuyItems
            shop.Show()
            ' The Seed buy asks first and is then refused for money; the prozac stack at 99 is
            ' refused with its own message.
            Click(shop, "lblSeed_Click")
            Click(shop, "lblProzac_Click")
            Assert.Equal({"Buy a Seed?", "You do not have enough money!", "You cannot buy more than 99 prozacs!"}, MessagesShown)
            CASH = 17
            ' With 17 rubies a Seed and a Berry leave 0, so together they cost 17; prozac stays at
            ' 99.
            Click(shop, "lblSeed_Click")
            Click(shop, "lblBerry_Click")
            Assert.Equal({0, 1, 99, 1}, {CASH, Items(0), Items(1), Items(2)})
            Assert.Equal("Cash On Hand:  0", shop.lblCash.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectAreaOffersOnlyOpenAreasAndTravelsThere()
        ' Opening SelectArea(3) shows pic4, while pic5 stays hidden.
        SelectArea(3) = 1
        AnswerMessageBoxes()
        Using area As New frmSelectArea
            area.Show()
            Assert.True(area.pic4.Visible)
            Assert.False(area.pic5.Visible)
            Click(area, "pic4_Click")
            ' pic4 picks area 3, shown as Average.
            Assert.Equal("Difficulty:  Average", area.lblDifficulty.Text)
            Click(area, "lblOk_Click")
            Assert.True(area.IsDisposed)
        End Using
        ' Ok travels there: AREA 3 on map layer 1 at (301,258), with USEDABILITY set to 1, and the
        ' form closes.
        Assert.Equal({1, 301, 258, 1, 3}, {MapLayer, HeroX, HeroY, CInt(USEDABILITY), CInt(AREA)})
    End Sub

    <Fact>
    Public Sub MenuShowsTheWorldMapAndQuitsToTheTitle()
        HeroX = 12 : HeroY = 34
        AnswerMessageBoxes()
        Using menu As New frmMenu
            menu.Show()
            Dim caption As String = ""
            WhenShown(Of frmWorldMap)(Sub(worldMap)
                                          caption = worldMap.lblCaption.Text
                                          Click(worldMap, "lblOk_Click")
                                      End Sub)
            ' Label2 opens the world map as a dialog, whose caption shows HeroX and HeroY as "12
            ' /  34".
            Click(menu, "Label2_Click")
            Assert.Equal("OverWorld Map - Coordinates 12  /  34", caption)

            whatFormDoILoad = "Map"
            ' Label9 quits: whatFormDoILoad becomes "Title" and the menu is disposed.
            Click(menu, "Label9_Click")
            Assert.Equal("Title", whatFormDoILoad)
            Assert.True(menu.IsDisposed)
        End Using
    End Sub
End Class

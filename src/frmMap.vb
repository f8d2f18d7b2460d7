' Runs the overworld screen. The hero lives on a wrapping grid of 400 by 300 tiles with several
' layers, and key presses become steps, interactions and sub-screens, while the view is redrawn as
' a 17 by 12 tile window in an off-screen bitmap. All game state lives in the shared Variables
' module: mapTiles(x, y, layer, 0) holds the base tile and mapTiles(x, y, layer, 1) the treasure
' value. A key press flows through frmMap_KeyDown, which moves or acts, applies ladder, stairway
' and arena tile effects, blocks solid tiles, may start a random battle and then calls Draw_Map
' and getMusic. Draw_Map paints into myBuffer and refreshes the Map control, whose Paint handler
' copies that buffer to screen, so frmMap_Load must create the buffer before any drawing. The
' STOPKEYDOWN flag and tmrMoveHero together accept one step per timer interval, and the text panel
' filled by showText suspends movement until it is dismissed.
Option Strict Off
Option Explicit On
Public Class frmMap
    ''' <summary>
    ''' Off-screen frame that Draw_Map paints every tile and the hero into; Map_Paint only copies
    ''' it, so it has to be created in frmMap_Load before any redraw.
    ''' </summary>
    Dim myBuffer As Bitmap 'A bitmap which will be the same size as our background
    ''' <summary>
    ''' Bound to myBuffer in frmMap_Load and reused by every Draw_Map call, so each draw overwrites
    ''' the previous frame in place.
    ''' </summary>
    Dim myMap As Graphics 'Our graphics drawing object
    ''' <summary>
    ''' Copied from tile image 81 while the form object is being built, so Variables.GraphicsForm
    ''' and its ImageTiles list must already be loaded before frmMap is created. frmMap_Load later
    ''' makes its black pixels transparent so the base tile shows around the chest.
    ''' </summary>
    Dim treasureChest As New Bitmap(Variables.GraphicsForm.ImageTiles.Images(81)) 'Treasure Chest Object
    ''' <summary>
    ''' Step throttle. frmMap_KeyDown sets it after a step, an ACTION or F8, and returns at once
    ''' while it is True. tmrMoveHero_Tick clears it, so the timer interval sets the fastest walking
    ''' pace even when a key is held down.
    ''' </summary>
    Dim STOPKEYDOWN As Boolean
    ''' <summary>
    ''' InitializeComponent builds the designer controls here, so the Load handler can later read
    ''' Map.Width, Map.Height and the dialog labels.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Central input handler. While the dialog panel is showing, only the close keys act. Otherwise
    ''' the hero's position is saved and the key is applied. A shared tail below then handles step
    ''' sounds, layer changes, blocking, random battles and redraw. Most keys that open a screen
    ''' return before reaching that tail.
    ''' </summary>
    Private Sub frmMap_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Panel1.Visible = True Then
            ' These three keys only close the panel; any other key is ignored while text is
            ' showing, so the hero cannot move under an open message.
            If e.KeyCode = Variables.KeySELECT Or e.KeyCode = Variables.KeyACTION Or e.KeyCode = Variables.KeyCANCEL Then
                lblOK.Visible = False
                Panel1.Visible = False
                lblTalk.Visible = False
                lblName.Visible = False
                imgTalk.Visible = False
            End If
        Else
            ' The position before the move is kept so the blocking checks further down can undo a
            ' step onto a solid tile or onto a treasure.
            Dim oldX, oldY As Integer
            oldX = Variables.HeroX
            oldY = Variables.HeroY

            ' The throttle is tested after the dialog branch, so a message can still be dismissed
            ' while a step is locked out.
            If STOPKEYDOWN = True Then Exit Sub

            ' The configurable keys are tested before the function keys (F1 to F5, F7, F8, F11),
            ' and the first match wins. A configurable key set to one of these hides that screen.
            Select Case Convert.ToInt32(e.KeyCode)
                ' Each move key shifts the hero one tile and records the facing in moveDirection
                ' (0 left, 1 up, 2 right, 3 down). ACTION, getTreasureChest and Draw_Map all read
                ' that facing. Edges wrap: stepping left from x = 0 gives -1, which becomes 399.
                Case Variables.KeyMoveLEFT
                    Variables.HeroX -= 1
                    Variables.moveDirection = 0
                    If Variables.HeroX = -1 Then
                        Variables.HeroX = 399
                    End If
                Case Variables.KeyMoveUP
                    Variables.HeroY -= 1
                    Variables.moveDirection = 1
                    If Variables.HeroY = -1 Then
                        Variables.HeroY = 299
                    End If
                ' Moving right from x = 399 gives 400, which wraps to 0. Vertical moves wrap the
                ' same way at -1 and 300, with 299 as the last row.
                Case Variables.KeyMoveRIGHT
                    Variables.HeroX += 1
                    Variables.moveDirection = 2
                    If Variables.HeroX = 400 Then
                        Variables.HeroX = 0
                    End If
                Case Variables.KeyMoveDOWN
                    Variables.HeroY += 1
                    Variables.moveDirection = 3
                    If Variables.HeroY = 300 Then
                        Variables.HeroY = 0
                    End If
                ' SELECT or CANCEL opens the menu. DOSAVE is cleared first so its value afterwards
                ' shows what the menu set, and the map form disposes itself if whatFormDoILoad
                ' reads "Title" after the menu closes.
                Case Variables.KeySELECT, Variables.KeyCANCEL
                    Variables.DOSAVE = False
                    Dim testMenu As New frmMenu
                    testMenu.ShowDialog()
                    testMenu.Dispose()

                    If Variables.whatFormDoILoad = "Title" Then Dispose()

                    ' Dialog colors are reapplied from Variables.DialogColor, with the text from
                    ' entries 0 to 2 and the panel from entries 3 to 5, so any change made while
                    ' the menu was open shows at once.
                    lblName.ForeColor = Color.FromArgb(Variables.DialogColor(0), Variables.DialogColor(1), Variables.DialogColor(2))
                    Panel1.BackColor = Color.FromArgb(Variables.DialogColor(3), Variables.DialogColor(4), Variables.DialogColor(5))
                    lblTalk.ForeColor = Color.FromArgb(Variables.DialogColor(0), Variables.DialogColor(1), Variables.DialogColor(2))
                    Refresh()

                    ' The map is redrawn when the menu comes back with DOSAVE True or USEDABILITY
                    ' 1. Either way the handler returns here, so the menu never reaches the step
                    ' tail, battles or music checks.
                    If Variables.DOSAVE = True Then Draw_Map()
                    If Variables.USEDABILITY = 1 Then
                        Draw_Map()
                        Exit Sub
                    End If
                    Exit Sub

                ' ACTION inspects the faced tile without moving. newX and newY start at the hero's
                ' cell, and only the axis of the facing changes, wrapping like a step: facing left
                ' at x = 0 looks at x = 399.
                Case Variables.KeyACTION
                    Dim newX, newY As Integer
                    newX = Variables.HeroX
                    newY = Variables.HeroY

                    ' A moveDirection outside 0 to 3 leaves newX and newY on the hero's own cell.
                    Select Case Variables.moveDirection
                        Case 0
                            If Variables.HeroX <> 0 Then
                                newX = Variables.HeroX - 1
                            Else
                                newX = 399
                            End If
                        Case 1
                            If Variables.HeroY <> 0 Then
                                newY = Variables.HeroY - 1
                            Else
                                newY = 299
                            End If
                        Case 2
                            If Variables.HeroX <> 399 Then
                                newX = Variables.HeroX + 1
                            Else
                                newX = 0
                            End If
                        Case 3
                            If Variables.HeroY <> 299 Then
                                newY = Variables.HeroY + 1
                            Else
                                newY = 0
                            End If
                    End Select

                    ' Only the base layer of the faced cell is read here. A treasure on layer 1 is
                    ' handled afterwards by getTreasureChest, and tile ids not listed show no
                    ' text.
                    Select Case Variables.mapTiles(newX, newY, Variables.MapLayer, 0)
                        Case 109 'Clock
                            Dim date1 As DateTime = Date.Now
                            ' Reports the machine clock: at 14:05 the text says hour 14 and minute
                            ' 5, because DateTime.Hour runs 0 to 23 and the minute is not
                            ' zero-padded.
                            Call showText("Right now the hour hand is on " & date1.Hour & " and the minute hand is on " & date1.Minute, Variables.HEROID, Variables.HERONAME)
                        Case 97 'PC
                            Dim testAnime As New frmAnime
                            testAnime.ShowDialog()
                            testAnime.Dispose()
                        Case 114, 115 'Beds
                            Call showText("Zzzzzz.....", Variables.HEROID, Variables.HERONAME)
                        Case 89 'Plant
                            Call showText("A pretty blue plant.....", Variables.HEROID, Variables.HERONAME)
                        Case 90, 91, 92, 93 'Stairway
                            Call showText("Its just a stairway...", Variables.HEROID, Variables.HERONAME)
                        Case 0, 1, 7, 10, 16, 31, 98, 99, 100, 101, 102, 103, 104, 105, 106, 107, 108 'Walls
                            Call showText("Wow..its a wall...", Variables.HEROID, Variables.HERONAME)
                        Case 110 'Pillows
                            Call showText("Looks comfy.", Variables.HEROID, Variables.HERONAME)
                        Case 19 'Wood Tile
                            Call showText("Its a pile of wood.", Variables.HEROID, Variables.HERONAME)
                        Case 18 'Snowman
                            Call showText("I hate snowmen!", Variables.HEROID, Variables.HERONAME)
                            ' The snowman is replaced permanently in the base layer by tile 75.
                            ' Tile 18 is in the walk-blocking list and 75 is not, so the cell
                            ' becomes walkable and a second ACTION finds tile 75.
                            Variables.mapTiles(newX, newY, Variables.MapLayer, 0) = 75
                        Case 83 'Bed
                            Call showText("This bed looks really confortable.", Variables.HEROID, Variables.HERONAME)
                        Case 85, 95 'People
                            ' One text is picked by Subroutines.RAND(0, 20). Results 11 to 20 all
                            ' show the same short line.
                            Select Case Subroutines.RAND(0, 20)
                                Case 0
                                    Call showText("Battle Tactics 101 Page 11:  Keep your behavior and skill points high at the beginning.  Waste your enemy with a final blow using your skills towards the end.", Variables.HEROID, Variables.HERONAME)
                                Case 1
                                    Call showText("Chicken Breeding 101 Page 53:  Keeping a wide variety of chickens is useful because you'll never know what opponent you will face.  Know your chickens well, and know when to use them.", Variables.HEROID, Variables.HERONAME)
                                Case 2
                                    Call showText("Chicken Breeding 101 Page 25:  Catching chickens is a great way to make an extra ruby or two.  Make a job out of it, take them to the slaughterhouse and get some money.", Variables.HEROID, Variables.HERONAME)
                                Case 3
                                    Call showText("Chicken Breeding 101 Page 96:  Breeding is a good way to get a wide variety of chickens.  You can combine two different chickens and get the best skills from both.", Variables.HEROID, Variables.HERONAME)
                                Case 4
                                    Call showText("Weapons 101 Page 15:  Be sure to buy the latest weapons and armor as soon as you can.  They are essential to standing up against your foes.  A good chicken is useless without a good arsenal.", Variables.HEROID, Variables.HERONAME)
                                Case 5
                                    Call showText("Chicken Breeding 101 Page 16:  A high power will increase your chance to hit, while a high defense will increase your chance to dodge attacks.", Variables.HEROID, Variables.HERONAME)
                                Case 6
                                    Call showText("Chicken Catching 101 Page 2:  Different areas allow you to catch different kinds of chickens.  For example, caves will allow you to find Dark chickens.  Choose your hunting area wisely!", Variables.HEROID, Variables.HERONAME)
                                Case 7
                                    Call showText("Battle Tactics 101 Page 80:  If you think you wont win just forfiet!  Sure the opponent might think you its a low blow but who cares, your chicken stays alive for another day!", Variables.HEROID, Variables.HERONAME)
                                Case 8
                                    Call showText("Chicken Catching 101 Page 29:  Always try to keep a few open spaces available in case you run into a chicken so you can catch it.  Visit the zoo often to slaughter them for cash.", Variables.HEROID, Variables.HERONAME)
                                Case 9
                                    Call showText("Chicken Catching 101 Page 100:  When a chicken is aggressive you can choose to fight or leave it alone.  In other words, decide if you have a chicken that can defeat it or leave it be.", Variables.HEROID, Variables.HERONAME)
                                Case 10
                                    Call showText("Battle Tactics 101 Page 85:  Keep items handy.  When your chicken needs an item dont hesitate to use one, they are cheap, and they can sway the battle to your side.", Variables.HEROID, Variables.HERONAME)
                                Case 11
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                                Case 12
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                                Case 13
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                                Case 14
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                                Case 15
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                                Case 16
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                                Case 17
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                                Case 18
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                                Case 19
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                                Case 20
                                    Call showText("Hint1.....", Variables.HEROID, Variables.HERONAME)
                            End Select
                        Case 96 'Vending Machine
                            Call showText("Looks like some good grub!", Variables.HEROID, Variables.HERONAME)
                    End Select

                    ' Doors are entered only while facing up. The door tile is looked up two rows
                    ' above the hero, wrapping through the top edge: HeroY 0 sets newY to 300 and
                    ' HeroY 1 to 301, so newY - 2 gives rows 298 and 299. Otherwise HeroY 297
                    ' checks row 295.
                    If Variables.moveDirection = 1 Then 'handles getitng to the next map


                        Select Case Variables.HeroY 'do the images match up based on the map position?
                            Case 0
                                newY = 300
                            Case 1
                                newY = 301
                            Case Else
                                newY = Variables.HeroY
                        End Select

                        Select Case Variables.mapTiles(Variables.HeroX, newY - 2, Variables.MapLayer, 0) 'you must move the going through tile by 2 in this case to make it go through the doorway and not the wall.
                            Case 116 'Change Chicken Door

                            ' Tournament doors share tile 117, so the hero's exact cell and layer
                            ' choose the tournament. Each match sets FightType and BATTLEARENA,
                            ' and every block except the first also marks SelectArea at the
                            ' FightType index before startTournament runs. Every coordinate and
                            ' layer combination differs, so at most one block matches.
                            Case 117 'Tournament Door
                                If Variables.HeroX = 395 And Variables.HeroY = 297 And Variables.MapLayer = 1 Then
                                    Variables.FightType = 0
                                    Variables.BATTLEARENA = 21
                                    startTournament()
                                End If
                                If Variables.HeroX = 10 And Variables.HeroY = 172 And Variables.MapLayer = 1 Then
                                    Variables.FightType = 1
                                    Variables.BATTLEARENA = 6
                                    Variables.SelectArea(1) = 1
                                    startTournament()
                                End If
                                If Variables.HeroX = 385 And Variables.HeroY = 154 And Variables.MapLayer = 1 Then
                                    Variables.FightType = 2
                                    Variables.BATTLEARENA = 3
                                    Variables.SelectArea(2) = 1
                                    startTournament()
                                End If
                                If Variables.HeroX = 301 And Variables.HeroY = 258 And Variables.MapLayer = 1 Then
                                    Variables.FightType = 3
                                    Variables.BATTLEARENA = 16
                                    Variables.SelectArea(3) = 1
                                    startTournament()
                                End If
                                If Variables.HeroX = 229 And Variables.HeroY = 69 And Variables.MapLayer = 1 Then
                                    Variables.FightType = 4
                                    Variables.BATTLEARENA = 20
                                    Variables.SelectArea(4) = 1
                                    startTournament()
                                End If
                                If Variables.HeroX = 327 And Variables.HeroY = 72 And Variables.MapLayer = 1 Then
                                    Variables.FightType = 5
                                    Variables.BATTLEARENA = 3
                                    Variables.SelectArea(5) = 1
                                    startTournament()
                                End If
                                If Variables.HeroX = 125 And Variables.HeroY = 258 And Variables.MapLayer = 1 Then
                                    Variables.FightType = 6
                                    Variables.BATTLEARENA = 13
                                    Variables.SelectArea(6) = 1
                                    startTournament()
                                End If
                                If Variables.HeroX = 206 And Variables.HeroY = 200 And Variables.MapLayer = 3 Then
                                    Variables.FightType = 7
                                    Variables.BATTLEARENA = 7
                                    Variables.SelectArea(7) = 1
                                    startTournament()
                                End If
                                If Variables.HeroX = 114 And Variables.HeroY = 75 And Variables.MapLayer = 3 Then
                                    Variables.FightType = 9
                                    Variables.BATTLEARENA = 15
                                    Variables.SelectArea(9) = 1
                                    startTournament()
                                End If
                                If Variables.HeroX = 352 And Variables.HeroY = 258 And Variables.MapLayer = 3 Then
                                    Variables.FightType = 10
                                    Variables.BATTLEARENA = 8
                                    Variables.SelectArea(10) = 1
                                    startTournament()
                                End If
                                If Variables.HeroX = 230 And Variables.HeroY = 118 And Variables.MapLayer = 0 Then
                                    Variables.FightType = 11
                                    Variables.BATTLEARENA = 5
                                    Variables.SelectArea(11) = 1
                                    startTournament()
                                End If
                            ' The inn, equipment, item and zoo doors each open a modal screen and
                            ' dispose it when it closes; the hero's position is not changed.
                            Case 118 'Inn Door
                                Dim myInn As New frmInn
                                myInn.ShowDialog()
                                myInn.Dispose()
                            Case 119 'Buy Equipment
                                Dim myEquipment As New frmBuyEquipment
                                myEquipment.ShowDialog()
                                myEquipment.Dispose()
                            ' Tile 120 is a judge counter. The two hint cells match on position
                            ' alone, on any layer. At x 326, y 72 on layer 1, the medal fight
                            ' needs at least 35 WINS with Medals(0) still 0, and then FightType
                            ' and BATTLEARENA are both set to 12.
                            Case 120 'Medal screen
                                If Variables.HeroX = 396 And Variables.HeroY = 297 Then
                                    Call showText("In order to get to the Castle Tournament you need to get the three medals, each located in three different tournaments.  To win these medals you must challenge the three keepers of the medals.  Talk to a Judge in the tournament to try your luck at winning this medal.  You will need a certain amount of wins to enter though.  Check the status screen to check how many you have.", 99, "Judge")
                                End If
                                If Variables.HeroX = 9 And Variables.HeroY = 172 Then
                                    Call showText("You must find the three medals before you may enter the Castle Tournament.  The Medal of Wisdom can be found in the River Tournament.  The Medal of Faith can be found in the Volcano Tournament.  The Medal of Power can be found in the Plains Tournament.", 99, "Judge")
                                End If
                                If Variables.HeroX = 326 And Variables.HeroY = 72 And Variables.MapLayer = 1 Then
                                    If Variables.WINS < 35 Then
                                        Call showText("Who are you?  To earn the medal here you will need at least 35 wins!", 99, "Judge")
                                    Else
                                        If Variables.Medals(0) = 1 Then
                                            Call showText("You have already won the medal here, now leave!", 99, "Judge")
                                        Else
                                            Variables.FightType = 12
                                            Variables.BATTLEARENA = 12
                                            startTournament()
                                        End If
                                    End If
                                End If
                            Case 121 'Item Screen
                                Dim myItem As New frmBuyItems
                                myItem.ShowDialog()
                                myItem.Dispose()
                            Case 122 'Zoo Screen
                                Dim myZoo As New frmZooMenu
                                myZoo.ShowDialog()
                                myZoo.Dispose()
                        End Select

                    End If

                    ' Every ACTION, whatever the faced base tile, also tries to open a treasure on
                    ' layer 1 of the faced cell. This runs after any door screen has closed.
                    getTreasureChest()
                ' F1 to F5 and F7 open their screens modally and return at once, so no step sound,
                ' tile effect or redraw follows them.
                Case Keys.F1 'tutorial
                    Dim myTutorial As New frmTutorial
                    myTutorial.ShowDialog()
                    myTutorial.Dispose()
                    Exit Sub
                Case Keys.F2 'status
                    Dim myStatus As New frmStatusScreen
                    myStatus.ShowDialog()
                    myStatus.Dispose()
                    Exit Sub
                Case Keys.F3 'select area
                    Dim myArea As New frmSelectArea
                    myArea.ShowDialog()
                    myArea.Dispose()
                    Exit Sub
                Case Keys.F4 'world map
                    Dim myWorld As New frmWorldMap
                    myWorld.ShowDialog()
                    myWorld.Dispose()
                    Exit Sub
                Case Keys.F5 'Save
                    ' With DOSAVE True, frmGame opens for saving; F7 below opens the same form
                    ' with DOSAVE False.
                    Variables.DOSAVE = True
                    Dim testGame As New frmGame
                    testGame.ShowDialog()
                    testGame.Dispose()
                    Exit Sub
                Case Keys.F7 'Load
                    Variables.DOSAVE = False
                    Dim testGame As New frmGame
                    testGame.ShowDialog()
                    testGame.Dispose()
                    ' If DOSAVE comes back True from the F7 screen, the map form disposes itself
                    ' instead of redrawing.
                    If Variables.DOSAVE = True Then
                        Dispose()
                        Exit Sub
                    End If
                    Exit Sub
                ' After the options screen the dialog colors are reapplied as after the menu. This
                ' case has no Exit Sub, so it continues into the step tail with the hero unmoved:
                ' the timer starts, a step sound may play and the map is redrawn.
                Case Keys.F8 'Option screen
                    Dim testOption As New frmOptions
                    testOption.ShowDialog()
                    testOption.Dispose()
                    lblName.ForeColor = Color.FromArgb(Variables.DialogColor(0), Variables.DialogColor(1), Variables.DialogColor(2))
                    Panel1.BackColor = Color.FromArgb(Variables.DialogColor(3), Variables.DialogColor(4), Variables.DialogColor(5))
                    lblTalk.ForeColor = Color.FromArgb(Variables.DialogColor(0), Variables.DialogColor(1), Variables.DialogColor(2))
                    Refresh()
                    If Variables.USEDABILITY = 1 Then
                        Draw_Map()
                    End If
                Case Keys.F11 'Debug Mode
                    MsgBox("WARNING!  You have pressed the debug key!  The following screens will allow you to modify 'in game' variables to whatever you want.  Do not modify anything unless you know what you are doing!  This is only for testing purposes, you CAN break the game!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Debug Mode")
                    ' Each answer is written straight into the game state in this order. The
                    ' chicken index is set before its stats are asked for. The map is not redrawn
                    ' until the next step. A cancelled or unreadable answer keeps the old value.
                    On Error Resume Next
                    Variables.HeroX = Convert.ToInt32(InputBox("What do you want the new HeroX variable to become?", "Debug Mode", Variables.HeroX.ToString))
                    Variables.HeroY = Convert.ToInt32(InputBox("What do you want the new HeroY variable to become?", "Debug Mode", Variables.HeroY.ToString))
                    Variables.MapLayer = Convert.ToInt32(InputBox("What do you want the new MapLayer variable to become?", "Debug Mode", Variables.MapLayer.ToString))
                    Variables.CHICKENSELECTED = Convert.ToInt32(InputBox("What chicken do you wish to modify?", "Debug Mode", Variables.CHICKENSELECTED.ToString))
                    Variables.ChickenHp(Variables.CHICKENSELECTED) = Convert.ToInt32(InputBox("What do you want the selected chicken's HP to become?", "Debug Mode", Variables.ChickenHp(Variables.CHICKENSELECTED).ToString))
                    Variables.ChickenMp(Variables.CHICKENSELECTED) = Convert.ToInt32(InputBox("What do you want the selected chicken's MP to become?", "Debug Mode", Variables.ChickenMp(Variables.CHICKENSELECTED).ToString))
                    Variables.ChickenPower(Variables.CHICKENSELECTED) = Convert.ToInt32(InputBox("What do you want the selected chicken's POWER to become?", "Debug Mode", Variables.ChickenPower(Variables.CHICKENSELECTED).ToString))
                    Variables.ChickenDefense(Variables.CHICKENSELECTED) = Convert.ToInt32(InputBox("What do you want the selected chicken's DEFENSE to become?", "Debug Mode", Variables.ChickenDefense(Variables.CHICKENSELECTED).ToString))
                    Variables.ChickenSpeed(Variables.CHICKENSELECTED) = Convert.ToInt32(InputBox("What do you want the selected chicken's SPEED to become?", "Debug Mode", Variables.ChickenSpeed(Variables.CHICKENSELECTED).ToString))
                    Variables.ChickenExperience(Variables.CHICKENSELECTED) = Convert.ToInt32(InputBox("What do you want the selected chicken's EXPERIENCE to become?", "Debug Mode", Variables.ChickenExperience(Variables.CHICKENSELECTED).ToString))
                    Variables.CASH = Convert.ToInt32(InputBox("What do you want the cash to become?", "Debug Mode", Variables.CASH.ToString))
                    Exit Sub
                ' Any other key returns without starting the throttle, so a key that is not bound
                ' never delays the next step.
                Case Else
                    Exit Sub
            End Select

            ' From here the shared tail runs for move keys, ACTION and F8. Input is locked before
            ' any sound, battle or screen change, so keys pressed during those are dropped until
            ' the timer ticks.
            tmrMoveHero.Enabled = True
            STOPKEYDOWN = True

            ' Draw_Map advances moveHero through 1, 2, 3 and back to 1. So once drawing has
            ' started, snd9 plays on one step in three and values 2 and 3 play nothing; snd8 plays
            ' while moveHero is still 0.
            Select Case Variables.moveHero
                Case 0
                    Subroutines.GETPATH()
                    Variables.FILENAME = Variables.FILENAME & "Sounds\snd8.wav"
                    Subroutines.playTheSound(Variables.FILENAME)
                Case 1
                    Subroutines.GETPATH()
                    Variables.FILENAME = Variables.FILENAME & "Sounds\snd9.wav"
                    Subroutines.playTheSound(Variables.FILENAME)
            End Select

            ' Ladder tiles toggle between layer 0 and layer 1. Going down saves SONG in OLDSONG
            ' and plays song 20. A ladder on any layer other than 0 returns to layer 0 and
            ' restores OLDSONG. Both ways play snd11.wav. The stairway and arena checks below read
            ' the tile on the layer chosen here.
            If Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 4 Or Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 48 Or Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 23 Or Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 9 Then 'ladder to tunnel music
                If Variables.MapLayer = 0 Then
                    Variables.MapLayer = 1
                    Variables.OLDSONG = Variables.SONG
                    Variables.SONG = 20
                    Subroutines.doMusic(Variables.SONG)
                    Subroutines.GETPATH()
                    Variables.FILENAME = Variables.FILENAME & "Sounds\snd11.wav"
                    Subroutines.playTheSound(Variables.FILENAME)
                Else
                    Variables.MapLayer = 0
                    Variables.SONG = Variables.OLDSONG
                    Subroutines.doMusic(Variables.SONG)
                    Subroutines.GETPATH()
                    Variables.FILENAME = Variables.FILENAME & "Sounds\snd11.wav"
                    Subroutines.playTheSound(Variables.FILENAME)
                End If
            End If

            ' Tile 90 or 91 moves from layer 3 to layer 1 and otherwise up one layer. Tile 92 or
            ' 93 moves from layer 1 to layer 3 and otherwise down one. The facing is forced to
            ' left or right. For example, tile 92 on layer 1 leads to layer 3, and tile 90 there
            ' leads back to layer 1.
            If Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 90 Or Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 91 Then 'special stairways
                If Variables.MapLayer = 3 Then
                    Variables.MapLayer -= 2
                    Variables.moveDirection = 0
                Else
                    Variables.MapLayer += 1
                    Variables.moveDirection = 0
                End If
            ElseIf Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 92 Or Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 93 Then
                If Variables.MapLayer = 1 Then
                    Variables.MapLayer += 2
                    Variables.moveDirection = 2
                Else
                    Variables.MapLayer -= 1
                    Variables.moveDirection = 2
                End If
            End If

            ' Arena entry tiles force layer 3 and song 3, saving the old song; tile 34 returns to
            ' layer 0 and restores OLDSONG. OLDSONG is a single slot shared with the ladder code,
            ' so only the most recently saved song can come back.
            If Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 65 Or Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 76 Or Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 79 Then 'Battle Arena Music
                Variables.MapLayer = 3
                Variables.OLDSONG = Variables.SONG
                Variables.SONG = 3
                Subroutines.doMusic(Variables.SONG)
            ElseIf Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0) = 34 Then
                Variables.MapLayer = 0
                Variables.SONG = Variables.OLDSONG
                Subroutines.doMusic(Variables.SONG)
            End If

            ' Blocking check on the cell now under the hero, read on the layer chosen above. A
            ' listed tile is solid: the position is restored, the map is redrawn (which still
            ' advances the walk frame and shows the new facing), and no battle or music check
            ' follows.
            Select Case (Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 0))
                Case 0, 1, 2, 3, 5, 6, 7, 8, 10, 11, 12, 14, 15, 16, 18, 19, 20, 24, 25, 26, 27, 29, 30, 31, 36, 37, 38, 40, 41, 42, 43, 44, 45, 47, 49, 52, 53, 54, 56, 57, 58, 59, 60, 66, 77, 78, 80, 81, 82, 85, 86, 87, 88, 89, 94, 95, 96, 97, 98, 99, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, 121, 122
                    Variables.HeroX = oldX
                    Variables.HeroY = oldY
                    Draw_Map()
                    Exit Sub
                Case Else
                    ' A non-zero layer 1 value is an unopened treasure and blocks the cell like a
                    ' wall; it can only be taken by facing it and pressing ACTION.
                    If Variables.mapTiles(Variables.HeroX, Variables.HeroY, Variables.MapLayer, 1) <> 0 Then 'Treasure
                        Variables.HeroX = oldX
                        Variables.HeroY = oldY
                        Draw_Map()
                        Exit Sub
                    End If
                    'chicken battles
                    If Variables.MapLayer <> 1 And Variables.MapLayer <> 2 Then
                        ' Random battles start only when AREA is 1 to 5, so area 0 never starts
                        ' one. Each step that reaches this point starts a battle when
                        ' Subroutines.RAND(1, 100) returns 100.
                        Select Case Variables.AREA
                            Case 1, 2, 3, 4, 5
                                ' USEDABILITY is cleared before the roll and read back after the
                                ' battle screen, where a value of 2 reports a newly caught
                                ' chicken; it is cleared again once the result has been shown.
                                Variables.USEDABILITY = 0
                                If Subroutines.RAND(1, 100) = 100 Then
                                    Dim testAttack As New frmChickenAttack
                                    testAttack.ShowDialog()
                                    testAttack.Dispose()

                                    ' The death message needs the selected chicken's HP at 0 or
                                    ' below and a non-zero getChickenCount. The catch message is
                                    ' the alternative branch, so a battle that kills the chicken
                                    ' never also reports a catch.
                                    If Variables.ChickenHp(Variables.CHICKENSELECTED) <= 0 AndAlso Subroutines.getChickenCount() <> 0 Then
                                        Call showText(Variables.ChickenName(Variables.CHICKENSELECTED) & " has died!  I will not be able to use this chicken again until I revive it at the zoo.", Variables.HEROID, Variables.HERONAME)
                                    ElseIf Variables.USEDABILITY = 2 Then
                                        Call showText("Yes!  I now own a new chicken!", Variables.HEROID, Variables.HERONAME)
                                    End If

                                    Variables.USEDABILITY = 0
                                End If
                        End Select
                    End If
                    ' A step that ends on open ground redraws the view, and getMusic then switches
                    ' song and area if the new cell is an area border.
                    Draw_Map()
                    getMusic()
            End Select

        End If
    End Sub
    ''' <summary>
    ''' The first tick releases the input lock and stops the timer, so frmMap_KeyDown has to enable
    ''' it again for each step.
    ''' </summary>
    Private Sub tmrMoveHero_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMoveHero.Tick
        STOPKEYDOWN = False
        tmrMoveHero.Enabled = False
    End Sub
    ''' <summary>
    ''' Takes the creation parameters of the base form and ORs the extended style bit &amp;H2000000
    ''' into ExStyle. These parameters are read when the window handle is created, so the bit is in
    ''' place from the first paint.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Tiles the wallpaper behind the controls on every paint of the form, unless EnableWallpaper
    ''' is 0. The file W plus TilePaper plus .JPG under Graphics\Wallpaper is appended to
    ''' Variables.FILENAME after Subroutines.GETPATH runs. It is loaded again on each paint and
    ''' disposed at the end.
    ''' </summary>
    Private Sub frmMap_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If Variables.EnableWallpaper = 0 Then Exit Sub

        Subroutines.GETPATH()
        Variables.FILENAME = Variables.FILENAME & "Graphics\Wallpaper\W" & Variables.TilePaper.ToString + ".JPG"
        Dim myImage As New Bitmap(Variables.FILENAME.Replace("\", "/"))
        Dim i, j As Byte

        ' Seventeen columns by thirteen rows are drawn, each copy placed at the image's own size.
        ' With a 36 pixel image the grid covers 612 by 468 pixels.
        For j = 0 To 12
            For i = 0 To 16
                e.Graphics.DrawImage(myImage, i * myImage.Width, j * myImage.Height, myImage.Width, myImage.Height)
            Next
        Next

        myImage.Dispose()
    End Sub
    ''' <summary>
    ''' Copies the finished frame without drawing anything itself, so everything visible comes from
    ''' the last Draw_Map.
    ''' </summary>
    Private Sub Map_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Map.Paint
        e.Graphics.DrawImage(myBuffer, 0, 0)
    End Sub
    ''' <summary>
    ''' Order matters: the buffer and its Graphics are created before the first Draw_Map, which runs
    ''' here. The buffer takes the Map control's size at load time, while Draw_Map itself fills 17
    ''' by 12 tiles of 36 pixels, that is 612 by 432 pixels.
    ''' </summary>
    Private Sub frmMap_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        myBuffer = New Bitmap(Map.Width, Map.Height, Imaging.PixelFormat.Format32bppPArgb)
        myMap = Graphics.FromImage(myBuffer)
        ' These style flags make the form paint itself inside WM_PAINT through a double buffer;
        ' UpdateStyles applies them to the window that already exists.
        SetStyle(ControlStyles.UserPaint Or _
                 ControlStyles.AllPaintingInWmPaint Or _
                 ControlStyles.OptimizedDoubleBuffer Or _
                 ControlStyles.CacheText, True)
        UpdateStyles()
        ' Black is keyed out before the first Draw_Map just below, so chests are drawn over the
        ' base tile with their background showing through.
        treasureChest.MakeTransparent(Color.Black)
        Draw_Map()

        ' The welcome message appears only while TALK is 0, and TALK is then raised, so later
        ' loads of this form skip it while TALK stays above 0.
        If Variables.TALK = 0 Then
            Call showText("Welcome to Chicken Fighters 2012!  For help press F1 and view the tutorial.  Your goal is to win the tournaments to gather the three medals which will give you access to the final tournament.  Wander the world to capture chickens, train them, and learn the skills to succeed.  Use the arrow keys to move, and spacebar to interact with objects/people while facing them.", Variables.HEROID, Variables.HERONAME)
            Variables.TALK += 1
        End If

        lblName.ForeColor = Color.FromArgb(Variables.DialogColor(0), Variables.DialogColor(1), Variables.DialogColor(2))
        Panel1.BackColor = Color.FromArgb(Variables.DialogColor(3), Variables.DialogColor(4), Variables.DialogColor(5))
        lblTalk.ForeColor = Color.FromArgb(Variables.DialogColor(0), Variables.DialogColor(1), Variables.DialogColor(2))
        ' background.jpg is loaded by a relative path, which resolves against the current working
        ' directory.
        imgTalk.BackgroundImage = New Bitmap("background.jpg")

    End Sub
    ''' <summary>
    ''' Fills the dialog panel and shows it without waiting, so the caller keeps running, and a
    ''' later showText in the same handler replaces the text. While the panel is visible, key input
    ''' only closes it. myImage indexes ImageHeroFaces, except that 99 shows tile image 120 instead;
    ''' the judge messages pass 99.
    ''' </summary>
    Sub showText(myString As String, myImage As Byte, myName As String)
        lblTalk.Text = myString
        lblName.Text = myName

        If myImage <> 99 Then
            imgTalk.Image = Variables.GraphicsForm.ImageHeroFaces.Images(myImage)
        Else
            imgTalk.Image = Variables.GraphicsForm.ImageTiles.Images(120)
        End If

        lblOK.Visible = True
        Panel1.Visible = True
        lblTalk.Visible = True
        lblName.Visible = True
        imgTalk.Visible = True

    End Sub
    ''' <summary>
    ''' Mouse counterpart of the three close keys; it hides the same five controls as frmMap_KeyDown
    ''' does.
    ''' </summary>
    Private Sub lblOK_Click(sender As Object, e As System.EventArgs) Handles lblOK.Click
        lblOK.Visible = False
        Panel1.Visible = False
        lblTalk.Visible = False
        lblName.Visible = False
        imgTalk.Visible = False
    End Sub
    ''' <summary>
    ''' Minimizes the window through a picture control on the form.
    ''' </summary>
    Private Sub picMinimize_Click(sender As System.Object, e As System.EventArgs) Handles picMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Opens the treasure on layer 1 of the faced cell, using the same edge wrapping as ACTION.
    ''' Value 0 means there is no treasure and nothing happens. Values 1 to 3 give rubies, 4 to 11
    ''' add one to Items(0) through Items(7), and any other value opens an empty chest. When the
    ''' player cannot carry more, the method returns before clearing, so the chest stays for later.
    ''' </summary>
    Private Sub getTreasureChest()
        Dim itemFound As Byte
        ' The cases are ordered 0, 3, 2, 1 but keep the same meanings as elsewhere; any other
        ' moveDirection leaves itemFound at 0, so nothing opens.
        Select Case Variables.moveDirection
            Case 0 'left
                If Variables.HeroX <> 0 Then
                    itemFound = Variables.mapTiles(Variables.HeroX - 1, Variables.HeroY, Variables.MapLayer, 1)
                Else
                    itemFound = Variables.mapTiles(399, Variables.HeroY, Variables.MapLayer, 1)
                End If
            Case 3 'below you.
                If Variables.HeroY <> 299 Then
                    itemFound = Variables.mapTiles(Variables.HeroX, Variables.HeroY + 1, Variables.MapLayer, 1)
                Else
                    itemFound = Variables.mapTiles(Variables.HeroX, 0, Variables.MapLayer, 1)
                End If
            Case 2
                If Variables.HeroX <> 399 Then
                    itemFound = Variables.mapTiles(Variables.HeroX + 1, Variables.HeroY, Variables.MapLayer, 1)
                Else
                    itemFound = Variables.mapTiles(0, Variables.HeroY, Variables.MapLayer, 1)
                End If
            Case 1 'above you.
                If Variables.HeroY <> 0 Then
                    itemFound = Variables.mapTiles(Variables.HeroX, Variables.HeroY - 1, Variables.MapLayer, 1)
                Else
                    itemFound = Variables.mapTiles(Variables.HeroX, 299, Variables.MapLayer, 1)
                End If
        End Select

        ' The chest sound plays before the contents are checked, so it also plays when the player
        ' cannot carry more.
        If itemFound <> 0 Then
            Subroutines.GETPATH()
            Variables.FILENAME = Variables.FILENAME & "Sounds\snd3.wav"
            Subroutines.playTheSound(Variables.FILENAME)

            Dim myNumber As Integer

            Select Case itemFound
                ' Ruby amounts come from Subroutines.RAND over 3 to 6, 10 to 15 or 25 to 40 by
                ' chest value. Cash is capped at 9999: with CASH 9995 and a roll of 5, the total
                ' 10000 is refused and the chest is left in place.
                Case 1
                    myNumber = Subroutines.RAND(3, 6)
                    If Variables.CASH + myNumber > 9999 Then
                        Call showText("I cant carry anymore.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found " & myNumber & " rubies!", Variables.HEROID, Variables.HERONAME)
                        Variables.CASH += myNumber
                    End If
                Case 2
                    myNumber = Subroutines.RAND(10, 15)
                    If Variables.CASH + myNumber > 9999 Then
                        Call showText("I cant carry anymore.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found " & myNumber & " rubies!", Variables.HEROID, Variables.HERONAME)
                        Variables.CASH += myNumber
                    End If
                Case 3
                    myNumber = Subroutines.RAND(25, 40)
                    If Variables.CASH + myNumber > 9999 Then
                        Call showText("I cant carry anymore.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found " & myNumber & " rubies!", Variables.HEROID, Variables.HERONAME)
                        Variables.CASH += myNumber
                    End If
                Case 4
                    ' Each item counter stops at 255, and at that count the item is refused and
                    ' the chest stays. Value 4 maps to Items(0), 5 to Items(1), and so on up to 11
                    ' to Items(7).
                    If Variables.Items(0) = 255 Then
                        Call showText("I cant carry anymore seeds.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found a seed inside.", Variables.HEROID, Variables.HERONAME)
                        Variables.Items(0) += 1
                    End If
                Case 5
                    If Variables.Items(1) = 255 Then
                        Call showText("I cant carry anymore prozacs.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found a prozac inside.", Variables.HEROID, Variables.HERONAME)
                        Variables.Items(1) += 1
                    End If
                Case 6
                    If Variables.Items(2) = 255 Then
                        Call showText("I cant carry anymore berries.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found a berry inside.", Variables.HEROID, Variables.HERONAME)
                        Variables.Items(2) += 1
                    End If
                Case 7
                    If Variables.Items(3) = 255 Then
                        Call showText("I cant carry anymore blue potions.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found a blue potion inside.", Variables.HEROID, Variables.HERONAME)
                        Variables.Items(3) += 1
                    End If
                Case 8
                    If Variables.Items(4) = 255 Then
                        Call showText("I cant carry anymore yellow potions.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found a yellow potion inside.", Variables.HEROID, Variables.HERONAME)
                        Variables.Items(4) += 1
                    End If
                Case 9
                    If Variables.Items(5) = 255 Then
                        Call showText("I cant carry anymore purple potions.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found a purple potion inside.", Variables.HEROID, Variables.HERONAME)
                        Variables.Items(5) += 1
                    End If
                Case 10
                    If Variables.Items(6) = 255 Then
                        Call showText("I cant carry anymore green potions.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found a green potion inside.", Variables.HEROID, Variables.HERONAME)
                        Variables.Items(6) += 1
                    End If
                Case 11
                    If Variables.Items(7) = 255 Then
                        Call showText("I cant carry anymore red potions.", Variables.HEROID, Variables.HERONAME)
                        Exit Sub
                    Else
                        Call showText("I found a red potion inside.", Variables.HEROID, Variables.HERONAME)
                        Variables.Items(7) += 1
                    End If
                ' A value above 11 opens as an empty chest and is still cleared below.
                Case Else
                    Call showText("...Its empty...", Variables.HEROID, Variables.HERONAME)
            End Select

            ' Clears the same faced cell that was read above, with the same wrapping, so the chest
            ' disappears from Draw_Map and stops blocking that cell.
            Select Case Variables.moveDirection
                Case 0 'left
                    If Variables.HeroX <> 0 Then
                        Variables.mapTiles(Variables.HeroX - 1, Variables.HeroY, Variables.MapLayer, 1) = 0
                    Else
                        Variables.mapTiles(399, Variables.HeroY, Variables.MapLayer, 1) = 0
                    End If
                Case 1 'above you.
                    If Variables.HeroY <> 0 Then
                        Variables.mapTiles(Variables.HeroX, Variables.HeroY - 1, Variables.MapLayer, 1) = 0
                    Else
                        Variables.mapTiles(Variables.HeroX, 299, Variables.MapLayer, 1) = 0
                    End If
                Case 2
                    If Variables.HeroX <> 399 Then
                        Variables.mapTiles(Variables.HeroX + 1, Variables.HeroY, Variables.MapLayer, 1) = 0
                    Else
                        Variables.mapTiles(0, Variables.HeroY, Variables.MapLayer, 1) = 0
                    End If
                Case 3 'below you.
                    If Variables.HeroY <> 299 Then
                        Variables.mapTiles(Variables.HeroX, Variables.HeroY + 1, Variables.MapLayer, 1) = 0
                    Else
                        Variables.mapTiles(Variables.HeroX, 0, Variables.MapLayer, 1) = 0
                    End If
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Renders columns HeroX - 10 to HeroX + 6 and rows HeroY - 7 to HeroY + 4 at 36 pixels per
    ''' tile, then the hero sprite, then refreshes Map. It also advances Variables.moveHero, so
    ''' every call is one animation frame, including redraws after blocked steps and menus. It
    ''' relies on myMap created in frmMap_Load.
    ''' </summary>
    Public Sub Draw_Map()
        Dim tileNumber As Integer
        Dim i, j As Integer
        Dim newX, newY As Integer

        For i = 0 To 16
            For j = 0 To 11
                newX = Variables.HeroX - 10 + i
                newY = Variables.HeroY - 7 + j

                ' Off-map columns wrap to the far side. With HeroX 3 the first column is 3 - 10 =
                ' -7, which is drawn from column 393.
                Select Case newX
                    Case -1
                        newX = 399
                    Case -2
                        newX = 398
                    Case -3
                        newX = 397
                    Case -4
                        newX = 396
                    Case -5
                        newX = 395
                    Case -6
                        newX = 394
                    Case -7
                        newX = 393
                    Case -8
                        newX = 392
                    Case -9
                        newX = 391
                    Case -10
                        newX = 390
                    Case -11
                        newX = 389
                    Case -12
                        newX = 387
                    Case -13
                        newX = 386
                    Case 400
                        newX = 0
                    Case 401
                        newX = 1
                    Case 402
                        newX = 2
                    Case 403
                        newX = 3
                    Case 404
                        newX = 4
                    Case 405
                        newX = 5
                    Case 406
                        newX = 6
                    Case 407
                        newX = 7
                    Case 408
                        newX = 8
                    Case 409
                        newX = 9
                End Select

                ' Rows wrap the same way over 300 rows. With HeroY 298 the last row is 298 - 7 +
                ' 11 = 302, which is drawn from row 2.
                Select Case newY
                    Case -1
                        newY = 299
                    Case -2
                        newY = 298
                    Case -3
                        newY = 297
                    Case -4
                        newY = 296
                    Case -5
                        newY = 295
                    Case -6
                        newY = 294
                    Case -7
                        newY = 293
                    Case -8
                        newY = 292
                    Case -7
                        newY = 291
                    Case 300
                        newY = 0
                    Case 301
                        newY = 1
                    Case 302
                        newY = 2
                    Case 303
                        newY = 3
                    Case 304
                        newY = 4
                    Case 305
                        newY = 5
                    Case 306
                        newY = 6
                    Case 307
                        newY = 7
                    Case 308
                        newY = 8
                End Select

                ' The base tile id indexes ImageTiles directly and is drawn at column i, row j of
                ' the 36 pixel grid.
                tileNumber = Variables.mapTiles(newX, newY, Variables.MapLayer, 0) 'draw the map
                myMap.DrawImage(Variables.GraphicsForm.ImageTiles.Images(tileNumber), i * 36, j * 36, 36, 36)

                ' A treasure is drawn only when its base tile is not in this list. The list is
                ' close to the walk-blocking list in frmMap_KeyDown, but it includes 46, 48 and 79
                ' and leaves out 16 and 31, so a change to a tile type may need both lists.
                Dim allclear As Boolean = False
                If Variables.mapTiles(newX, newY, Variables.MapLayer, 1) <> 0 Then 'draw treasure
                    Select Case Variables.mapTiles(newX, newY, Variables.MapLayer, 0)

                        Case 0, 1, 2, 3, 5, 6, 7, 8, 10, 11, 12, 14, 15, 18, 19, 20, 24, 25, 26, 27, 29, 30, 36, 37, 38, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 52, 53, 54, 56, 57, 58, 59, 60, 66, 77, 78, 79, 80, 81, 82, 85, 86, 87, 88, 89, 94, 95, 96, 97, 98, 99, 100, 101, 102, 103, 104, 105, 106, 107, 108, 109, 111, 112, 113, 114, 115, 116, 117, 118, 119, 120, 121, 122
                            allclear = True
                    End Select

                    If allclear = False Then
                        myMap.DrawImage(treasureChest, i * 36, j * 36, 36, 36)
                    End If

                End If
            Next
        Next

        ' heroSprite stays 0 when moveDirection is outside 0 to 3 or HEROID has no case.
        Dim heroSprite As Byte


        ' The frame is chosen from moveHero before it is advanced. A value of 0 or 3 draws the
        ' first frame of the direction, 1 the second and 2 the third; moveHero then becomes 1, 2,
        ' 3 or 1. Walking therefore cycles the frames first, second, third, first, and so on.
        Select Case Variables.moveDirection
            Case 2
                If Variables.moveHero = 0 Then
                    ' Each hero has 12 consecutive sprites in ImageWalking: up +0..2, right +3..5,
                    ' left +6..8, down +9..11. The block starts are HEROID 3 -> 0, 2 -> 12, 5 ->
                    ' 24, 4 -> 36, 6 -> 48, 1 -> 60 and 0 -> 72. For example, HEROID 2 facing
                    ' right with moveHero 1 gives 12 + 3 + 1 = 16. A HEROID outside 0..6 leaves
                    ' heroSprite at 0.
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 3
                        Case 2
                            heroSprite = 15
                        Case 0
                            heroSprite = 75
                        Case 1
                            heroSprite = 63
                        Case 4
                            heroSprite = 39
                        Case 6
                            heroSprite = 51
                        Case 5
                            heroSprite = 27
                    End Select
                    Variables.moveHero = 1
                ElseIf Variables.moveHero = 1 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 4
                        Case 2
                            heroSprite = 16
                        Case 0
                            heroSprite = 76
                        Case 1
                            heroSprite = 64
                        Case 4
                            heroSprite = 40
                        Case 6
                            heroSprite = 52
                        Case 5
                            heroSprite = 28
                    End Select
                    Variables.moveHero = 2
                ElseIf Variables.moveHero = 2 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 5
                        Case 2
                            heroSprite = 17
                        Case 0
                            heroSprite = 77
                        Case 1
                            heroSprite = 65
                        Case 4
                            heroSprite = 41
                        Case 6
                            heroSprite = 53
                        Case 5
                            heroSprite = 29
                    End Select
                    Variables.moveHero = 3
                Else
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 3
                        Case 2
                            heroSprite = 15
                        Case 0
                            heroSprite = 75
                        Case 1
                            heroSprite = 63
                        Case 4
                            heroSprite = 39
                        Case 6
                            heroSprite = 51
                        Case 5
                            heroSprite = 27
                    End Select
                    Variables.moveHero = 1
                End If

            ' Facing down uses offsets 9 to 11 of each hero's block, so HEROID 3 draws 9, 10 and
            ' 11.
            Case 3
                If Variables.moveHero = 0 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 9
                        Case 2
                            heroSprite = 21
                        Case 0
                            heroSprite = 81
                        Case 1
                            heroSprite = 69
                        Case 4
                            heroSprite = 45
                        Case 6
                            heroSprite = 57
                        Case 5
                            heroSprite = 33
                    End Select
                    Variables.moveHero = 1
                ElseIf Variables.moveHero = 1 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 10
                        Case 2
                            heroSprite = 22
                        Case 0
                            heroSprite = 82
                        Case 1
                            heroSprite = 70
                        Case 4
                            heroSprite = 46
                        Case 6
                            heroSprite = 58
                        Case 5
                            heroSprite = 34
                    End Select
                    Variables.moveHero = 2
                ElseIf Variables.moveHero = 2 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 11
                        Case 2
                            heroSprite = 23
                        Case 0
                            heroSprite = 83
                        Case 1
                            heroSprite = 71
                        Case 4
                            heroSprite = 47
                        Case 6
                            heroSprite = 59
                        Case 5
                            heroSprite = 35
                    End Select
                    Variables.moveHero = 3
                Else
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 9
                        Case 2
                            heroSprite = 21
                        Case 0
                            heroSprite = 81
                        Case 1
                            heroSprite = 69
                        Case 4
                            heroSprite = 45
                        Case 6
                            heroSprite = 57
                        Case 5
                            heroSprite = 33
                    End Select
                    Variables.moveHero = 1
                End If
            ' Facing up uses offsets 0 to 2, so HEROID 0 draws 72, 73 and 74.
            Case 1
                If Variables.moveHero = 0 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 0
                        Case 2
                            heroSprite = 12
                        Case 0
                            heroSprite = 72
                        Case 1
                            heroSprite = 60
                        Case 4
                            heroSprite = 36
                        Case 6
                            heroSprite = 48
                        Case 5
                            heroSprite = 24
                    End Select
                    Variables.moveHero = 1
                ElseIf Variables.moveHero = 1 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 1
                        Case 2
                            heroSprite = 13
                        Case 0
                            heroSprite = 73
                        Case 1
                            heroSprite = 61
                        Case 4
                            heroSprite = 37
                        Case 6
                            heroSprite = 49
                        Case 5
                            heroSprite = 25
                    End Select
                    Variables.moveHero = 2
                ElseIf Variables.moveHero = 2 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 2
                        Case 2
                            heroSprite = 14
                        Case 0
                            heroSprite = 74
                        Case 1
                            heroSprite = 62
                        Case 4
                            heroSprite = 38
                        Case 6
                            heroSprite = 50
                        Case 5
                            heroSprite = 26
                    End Select
                    Variables.moveHero = 3
                Else
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 0
                        Case 2
                            heroSprite = 12
                        Case 0
                            heroSprite = 72
                        Case 1
                            heroSprite = 60
                        Case 4
                            heroSprite = 36
                        Case 6
                            heroSprite = 48
                        Case 5
                            heroSprite = 24
                    End Select
                    Variables.moveHero = 1
                End If
            ' Facing left uses offsets 6 to 8, so HEROID 6 draws 54, 55 and 56.
            Case 0
                If Variables.moveHero = 0 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 6
                        Case 2
                            heroSprite = 18
                        Case 0
                            heroSprite = 78
                        Case 1
                            heroSprite = 66
                        Case 4
                            heroSprite = 42
                        Case 6
                            heroSprite = 54
                        Case 5
                            heroSprite = 30
                    End Select
                    Variables.moveHero = 1
                ElseIf Variables.moveHero = 1 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 7
                        Case 2
                            heroSprite = 19
                        Case 0
                            heroSprite = 79
                        Case 1
                            heroSprite = 67
                        Case 4
                            heroSprite = 43
                        Case 6
                            heroSprite = 55
                        Case 5
                            heroSprite = 31
                    End Select
                    Variables.moveHero = 2
                ElseIf Variables.moveHero = 2 Then
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 8
                        Case 2
                            heroSprite = 20
                        Case 0
                            heroSprite = 80
                        Case 1
                            heroSprite = 68
                        Case 4
                            heroSprite = 44
                        Case 6
                            heroSprite = 56
                        Case 5
                            heroSprite = 32
                    End Select
                    Variables.moveHero = 3
                Else
                    Select Case Variables.HEROID
                        Case 3
                            heroSprite = 6
                        Case 2
                            heroSprite = 18
                        Case 0
                            heroSprite = 78
                        Case 1
                            heroSprite = 66
                        Case 4
                            heroSprite = 42
                        Case 6
                            heroSprite = 54
                        Case 5
                            heroSprite = 30
                    End Select
                    Variables.moveHero = 1
                End If
        End Select

        ' The hero is drawn at pixel 360, 252, which is column 10 and row 7 of the window, the
        ' cell showing HeroX - 10 + 10, HeroY - 7 + 7. Map.Refresh then makes Map_Paint copy the
        ' buffer to screen.
        myMap.DrawImage(Variables.GraphicsForm.ImageWalking.Images(heroSprite), 360, 252, 36, 36)
        Map.Refresh()

    End Sub
    ''' <summary>
    ''' Runs a tournament battle modally and then reports the result, unless the battle screen set
    ''' canceledFight. The flag is reset first so an earlier cancel cannot hide this result. If the
    ''' chicken both died and changed rank against Variables.oldLevel, the level message replaces
    ''' the death message, because showText reuses the same labels.
    ''' </summary>
    Private Sub startTournament()
        Variables.canceledFight = False
        Dim testBattle As New frmTournamentScreen
        testBattle.ShowDialog()
        testBattle.Dispose()
        If Variables.canceledFight = False Then
            If Variables.ChickenHp(Variables.CHICKENSELECTED) <= 0 Then
                Call showText(Variables.ChickenName(Variables.CHICKENSELECTED) & " has died!  I will not be able to use this chicken again until I revive it at the zoo.", Variables.HEROID, Variables.HERONAME)
            End If
            If Variables.oldLevel <> Variables.ChickenRank(Variables.CHICKENSELECTED) Then
                Call showText(Variables.ChickenName(Variables.CHICKENSELECTED) & " has gained a new level!  Congratulations!", Variables.HEROID, Variables.HERONAME)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Called after each step onto open ground. On layer 0, fixed cells act as area borders:
    ''' stepping onto one sets AREA, which decides whether random battles happen, and usually a
    ''' song. Paired cells such as x 387 and x 388 at rows 157 and 158 sit on either side of a
    ''' border, so crossing it flips between song 14 with AREA 3 and song 25 with AREA 1.
    ''' </summary>
    Public Sub getMusic()
        Dim newSong As Integer = Variables.SONG
        Select Case Variables.MapLayer
            Case 0
                ' Cells (2, 270) and (2, 271) are also a pair: the first gives song 25 and AREA 1,
                ' the second song 0 and AREA 0, where no random battles start.
                If Variables.HeroX = 2 And Variables.HeroY = 270 Then
                    newSong = 25
                    Variables.AREA = 1
                End If
                If Variables.HeroX = 2 And Variables.HeroY = 271 Then
                    newSong = 0
                    Variables.AREA = 0
                End If
                ' This cell changes AREA to 2 but keeps the current song; on layer 3 the same cell
                ' sets AREA back to 1.
                If Variables.HeroX = 29 And Variables.HeroY = 218 Then
                    Variables.AREA = 2
                End If
                If Variables.HeroX = 387 And Variables.HeroY = 158 Then
                    newSong = 14
                    Variables.AREA = 3
                End If
                If Variables.HeroX = 387 And Variables.HeroY = 157 Then
                    newSong = 14
                    Variables.AREA = 3
                End If
                If Variables.HeroX = 388 And Variables.HeroY = 158 Then
                    newSong = 25
                    Variables.AREA = 1
                End If
                If Variables.HeroX = 388 And Variables.HeroY = 157 Then
                    newSong = 25
                    Variables.AREA = 1
                End If
                If Variables.HeroX = 319 And Variables.HeroY = 158 Then
                    newSong = 14
                    Variables.AREA = 3
                End If
                If Variables.HeroX = 319 And Variables.HeroY = 157 Then
                    newSong = 14
                    Variables.AREA = 3
                End If
                If Variables.HeroX = 318 And Variables.HeroY = 158 Then
                    newSong = 21
                    Variables.AREA = 4
                End If
                If Variables.HeroX = 318 And Variables.HeroY = 157 Then
                    newSong = 21
                    Variables.AREA = 4
                End If
                If Variables.HeroX = 319 And Variables.HeroY = 51 Then
                    newSong = 14
                    Variables.AREA = 5
                End If
                If Variables.HeroX = 318 And Variables.HeroY = 51 Then
                    newSong = 21
                    Variables.AREA = 4
                End If
            Case 1
            Case 2 'tunnel
            Case 3
                If Variables.HeroX = 29 And Variables.HeroY = 218 Then
                    Variables.AREA = 1
                End If
        End Select

        ' newSong starts as the current song, so doMusic runs only on a real change. With SONG 14,
        ' stepping onto (319, 158) sets AREA 3 and leaves the track playing without a restart.
        If newSong <> Variables.SONG Then
            Variables.SONG = newSong
            Subroutines.doMusic(Variables.SONG)
        End If

    End Sub

End Class

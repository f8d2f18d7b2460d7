' Shared game routines that work on module-level state declared outside this module: a roster of
' up to twelve chickens kept as parallel arrays indexed by slot, the single set of enemy stat
' fields, the trainer's abilities and items, and the network stream and client. Most file routines
' first call GETPATH, which rewrites the shared FILENAME to the program folder, then append a
' relative path and pass FILENAME on, so FILENAME only ever holds the last path built and must be
' rebuilt before each use. The loaders read fixed line layouts with StreamReader and report
' failures through an On Error handler and a message box. Sound and music are switched by the
' EnableSound and EnableMidi values that LoadConfig reads, so LoadConfig must run before those
' switches take effect. The roster routines keep slots packed from 0, with rank 0 marking an empty
' slot.
Imports System.IO

Module Subroutines
''' <summary>
''' Carries one file name to a worker thread, because the thread's start delegate takes no
''' arguments; playASound fills the sound field before it starts the thread.
''' </summary>
Public Class SoundThread
    Public sound As String
    ''' <summary>
    ''' PlaySound with no module handle and flags 0 plays synchronously in winmm, so this call lasts
    ''' as long as the sound does and is kept off the calling thread for that reason.
    ''' </summary>
    Public Sub play_sound()
        PlaySound(sound, 0, 0)
    End Sub
End Class
    ''' <summary>
    ''' winmm's PlaySound, declared with Auto so the runtime picks the ANSI or Unicode entry point
    ''' and marshals the name string to match.
    ''' </summary>
    Public Declare Auto Function PlaySound Lib "winmm.dll" (ByVal name As String, ByVal hmod As Int32, ByVal flags As Int32) As Int32
    ''' <summary>
    ''' ANSI entry point of kernel32's GetShortPathName: the caller passes a string already sized as
    ''' the output buffer together with its length in cchBuffer, and the result is the number of
    ''' characters written, or the size needed when the buffer is too small.
    ''' </summary>
    Public Declare Function GetShortPathName Lib "kernel32" Alias "GetShortPathNameA" (ByVal lpszLongPath As String, ByVal lpszShortPath As String, ByVal cchBuffer As Integer) As Integer
    ''' <summary>
    ''' Plays a sound file without making the caller wait, by giving every call its own thread;
    ''' nothing happens at all when EnableSound is 0.
    ''' </summary>
    Public Sub playASound(ByVal sound As String)
        If EnableSound = 0 Then Exit Sub
        Dim T As System.Threading.Thread
        Dim newSt As New SoundThread()
        ' The thread is bound to this particular SoundThread instance, so concurrent calls each
        ' keep their own file name and cannot overwrite one another's.
        T = New System.Threading.Thread(AddressOf newSt.play_sound)
        ' The field has to be assigned before Start: play_sound reads it only when the new thread
        ' runs, so assigning it afterwards could let PlaySound see Nothing.
        newSt.sound = sound
        T.Start()
    End Sub
    ''' <summary>
    ''' Puts the program folder into FILENAME with exactly one trailing backslash, so callers can
    ''' append a relative path such as a subfolder and file name directly without checking the
    ''' separator themselves.
    ''' </summary>
    Public Sub GETPATH()
    ' A folder path without a trailing backslash gains one, while a path that already ends in one,
    ' such as a drive root, is kept as it is.
    If Right(Application.StartupPath, 1) <> "\" Then
        FILENAME = Application.StartupPath & "\"
    Else
        FILENAME = Application.StartupPath
    End If
    End Sub
    ''' <summary>
    ''' Empties one roster slot. A rank of 0 is what getChickenCount and removeChicken read as an empty
    ''' slot.
    ''' </summary>
    Public Sub resetChicken(ByVal theChicken As Integer)
        ChickenRank(theChicken) = 0
        ChickenPower(theChicken) = 0
        ChickenDefense(theChicken) = 0
        ChickenSpeed(theChicken) = 0
        ChickenHp(theChicken) = 0
        ChickenHpMax(theChicken) = 0
        ChickenMp(theChicken) = 0
        ChickenMpMax(theChicken) = 0
        ChickenName(theChicken) = ""
        ChickenWeapon(theChicken) = 0
        ChickenArmor(theChicken) = 0
        ChickenHelmet(theChicken) = 0

        ' The six special entries are reset to the string "0" here, whereas CLEARMEMORY empties
        ' them to "", so code comparing them against either value sees different results after
        ' each routine.
        ChickenSpecial1(theChicken) = "0"
        ChickenSpecial2(theChicken) = "0"
        ChickenSpecial3(theChicken) = "0"
        ChickenSpecial4(theChicken) = "0"
        ChickenSpecial5(theChicken) = "0"
        ChickenSpecial6(theChicken) = "0"

        ChickenExperience(theChicken) = 0
        ChickenType(theChicken) = 0
        ChickenExperienceNext(theChicken) = 0
    End Sub
    ''' <summary>
    ''' map.data holds two lines for every tile layer, nested as column r 0 to 399, then row i 0 to
    ''' 299, then layer z 0 to 3. That makes 400 * 300 * 4 * 2 = 960,000 lines, and the file must
    ''' follow exactly this order.
    ''' </summary>
    Public Sub LoadMap(Optional ByVal loadALL As Byte = 0)
        ' z is a Byte and i and r are Shorts; each only has to hold its loop range of 0 to 3, 0 to
        ' 299 and 0 to 399. skipped exists only to absorb the second line of each pair on a
        ' partial load.
        Dim z, skipped As Byte
        Dim i, r As Short
        Dim INPUTFILE As StreamReader
        ' A full load also sets MapLayer back to 0; a partial load leaves MapLayer as it was.
        If (loadALL = 1) Then
            MapLayer = 0
        End If
        ' From here on, any failure, such as a missing file or a line that cannot convert, jumps
        ' to errs, so mapTiles can be left partly overwritten with the cells read before the
        ' failure.
        On Error GoTo errs
        GETPATH()
        ' GETPATH has just reset FILENAME to the program folder, so this yields map.data beside
        ' the program.
        FILENAME = FILENAME + "map.data"
        INPUTFILE = New StreamReader(FILENAME)
        For r = 0 To 399
            For i = 0 To 299
                For z = 0 To 3
                    ' The first line of each pair is always stored, on partial and full loads
                    ' alike.
                    mapTiles(r, i, z, 0) = INPUTFILE.ReadLine
                    ' On a partial load the second line is still read, into skipped, so the reader stays
                    ' lined up with the next pair. skipped is a Byte, so that line must convert to a
                    ' number from 0 to 255, or the load jumps to the error handler.
                    If (loadALL = 1) Then mapTiles(r, i, z, 1) = INPUTFILE.ReadLine Else skipped = INPUTFILE.ReadLine
                Next z
            Next i
        Next r
        ' Reading stops after the last expected pair, so any extra lines at the end of map.data
        ' are ignored.
        INPUTFILE.Close()
        Exit Sub
errs:
        ' INPUTFILE is still Nothing if the StreamReader could not be created, which is why it is
        ' checked before Close.
        If INPUTFILE IsNot Nothing Then INPUTFILE.Close()
        MsgBox("An error has occured loading the map in function LoadMap() in Subroutines!  The exact error was:  " & Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "An error has occured!")
End Sub
    ''' <summary>
    ''' Reads Configuration\config.ini as a fixed sequence of 24 lines, each setting identified only
    ''' by its position: a header, seven keys, a label, TilePaper, a label, three colors, a label,
    ''' three more colors, then a label before each of EnableMidi, EnableSound and EnableWallpaper.
    ''' </summary>
    Public Sub LoadConfig()
        Dim INPUTFILE As StreamReader
        Dim dummy As String
        On Error GoTo errs
        GETPATH()
        FILENAME = FILENAME + "Configuration\config.ini"
        ' The path is built from GETPATH, so the file is always looked for in the Configuration
        ' folder beside the program, not in the current directory.
        INPUTFILE = New StreamReader(FILENAME)
        ' Header
        dummy = INPUTFILE.ReadLine
        ' Keyboard Controls
        KeyMoveRIGHT = INPUTFILE.ReadLine
        ' Each ReadLine is converted to the type of its target, so a line that cannot be converted
        ' sends the load to errs, and every setting assigned before that line keeps its new value.
        KeyMoveLEFT = INPUTFILE.ReadLine
        KeyMoveUP = INPUTFILE.ReadLine
        KeyMoveDOWN = INPUTFILE.ReadLine
        KeySELECT = INPUTFILE.ReadLine
        KeyCANCEL = INPUTFILE.ReadLine
        KeyACTION = INPUTFILE.ReadLine
        ' This and the other dummy reads skip the label lines between groups; dropping or adding
        ' one shifts every later setting onto the wrong line.
        dummy = INPUTFILE.ReadLine

        'TILES
        TilePaper = INPUTFILE.ReadLine
        dummy = INPUTFILE.ReadLine
        ' Dialog Colorings
        DialogColor(0) = INPUTFILE.ReadLine
        ' DialogColor(0) to (2) come from three consecutive lines, then a label line separates
        ' them from DialogColor(3) to (5).
        DialogColor(1) = INPUTFILE.ReadLine
        DialogColor(2) = INPUTFILE.ReadLine
        dummy = INPUTFILE.ReadLine
        DialogColor(3) = INPUTFILE.ReadLine
        DialogColor(4) = INPUTFILE.ReadLine
        DialogColor(5) = INPUTFILE.ReadLine
        dummy = INPUTFILE.ReadLine
        ' EnableMidi and EnableSound, read here, are the switches that doMusic, playASound and
        ' playTheSound compare with 0 before doing anything.
        EnableMidi = INPUTFILE.ReadLine
        dummy = INPUTFILE.ReadLine
        EnableSound = INPUTFILE.ReadLine
        dummy = INPUTFILE.ReadLine
        ' EnableWallpaper is the last of the 24 lines; anything after it in the file is never
        ' read.
        EnableWallpaper = INPUTFILE.ReadLine
        INPUTFILE.Close()
        Exit Sub
errs:
        If INPUTFILE IsNot Nothing Then INPUTFILE.Close()
        MsgBox("An error has occured loading the configuration file in function LoadConfig() in Subroutines!  To fix this problem try deleting the config.ini file from the installed directory.  The exact error was:  " & Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "An error has occured!")
End Sub
    ''' <summary>
    ''' Reads Configuration\taunts.ini: one header line, then exactly 50 lines into Taunts(0) to
    ''' Taunts(49). If the file is shorter, ReadLine returns Nothing at the end of the stream, so
    ''' the remaining taunts become Nothing instead of raising an error; lines after the 50th are
    ''' ignored.
    ''' </summary>
    Public Sub LoadTaunts()
        Dim INPUTFILE As StreamReader
        Dim dummy As String
        Dim z As Byte
        On Error GoTo errs
        GETPATH()
        FILENAME = FILENAME + "Configuration\taunts.ini"
        INPUTFILE = New StreamReader(FILENAME)
        dummy = INPUTFILE.ReadLine
        ' z is a Byte, which holds the range 0 to 49 with room to spare.
        For z = 0 To 49
            Taunts(z) = INPUTFILE.ReadLine
        Next z
        INPUTFILE.Close()
        Exit Sub
errs:
        MsgBox("An error has occured loading the taunts file in function LoadTaunts() in Subroutines!  The exact error was:  " & Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "An error has occured!")
    End Sub
    ''' <summary>
    ''' Returns text for chicken type ID 0 to 7. AbilityNumber 0 is the type's description, 1 to 3
    ''' the full text of its three abilities with their skill-point cost, and 4 to 6 short labels of
    ''' at most six characters for those same abilities in order, 4 for 1, 5 for 2 and 6 for 3. Any
    ''' other ID or number falls through both Select blocks to "ERROR".
    ''' </summary>
    Public Function GetChickenAbilityDescription(ByVal ID As Integer, ByVal AbilityNumber As Integer) As String
        Select Case ID
            Case 0  ' Sky 
                Select Case AbilityNumber
                    Case 0
                        Return "Sky chickens love open spaces and can jump extremely long distances.  They are moderate fighters with passive abilities that allow them to handle even the strongest foe."
                    Case 1
                        Return "Jump - A jump attack that will always hit your foe but attack damage is reduced by 1/4.  3 Skill points."
                    Case 2
                        Return "Dodge - Allows you to dodge attacks and skills by an extra 25% for ten turns.  10 skill points."
                    Case 3
                        Return "Counter - Allows you to counter attack for three turns if an opponent attacks.  10 skill points."
                    Case 4
                        ' The short labels begin here; getRandomAbility reaches them by adding 3
                        ' to a level from 1 to 3.
                        Return "Jump"
                    Case 5
                        Return "Dodge"
                    Case 6
                        Return "Cnter"
                End Select
            Case 1 ' Arctic
                Select Case AbilityNumber
                    Case 0
                        Return "Arctic chickens can be used on the offensive or defensive making them difficult on the battlefield.  They can also freeze an opponent stopping it from acting."
                    Case 1
                        Return "Snow Ball - Creates a ball of ice that deals 2 to 6 damage.  Costs 2 skill points."
                    Case 2
                        Return "Freeze - Freezes an opponent.  Slows them by 10%.  10 skill points."
                    Case 3
                        Return "Glacier - Very powerful attack that does 10-20 damage.  Costs 10 skill points."
                    Case 4
                        Return "SBall"
                    Case 5
                        Return "Freez"
                    Case 6
                        Return "Glacr"
                End Select
            Case 2 ' Aqua
                Select Case AbilityNumber
                    Case 0
                        Return "Aqua chickens tend to hide and are used for defensive battles, their ability to regenerate are essenstial to survival.  They also pack a powerful Flood spell."
                    Case 1
                        Return "Focus - Allows the chicken to gain +10 behavior.  Costs 8 skill points."
                    Case 2
                        Return "Flood - A powerful attack that does 5-10 damage and forces an opponent out of some skills like defend.  6 skill points."
                    Case 3
                        Return "Regenerate - Allows you to heal yourself 3-6 health points.  20 skill points."
                    Case 4
                        Return "Focus"
                    Case 5
                        Return "Flood"
                    Case 6
                        Return "Regen"
                End Select
            Case 3  ' Earth
                Select Case AbilityNumber
                    Case 0
                        Return "Alive since the beginning of time, Earth chickens are the toughest bunch of them all.  They're slow, powerful, and can block against even the strongest Earth and Air attacks."
                    Case 1
                        Return "Bury - Causes a spike of earth to attack the opponent for 5 to 8 damage.  Costs 2 skill points."
                    Case 2
                        Return "Drain - Attacks, and 1/4 damage is returned as health.  Costs 5 skill points."
                    Case 3
                        Return "Wind - Causes winds and a tornado to appear on your opponent dealing 5 to 12 damage.  Costs 8 skill points."
                    Case 4
                        Return "Bury"
                    Case 5
                        Return "Drain"
                    Case 6
                        Return "Wind"
                End Select
            Case 4  ' Dark
                Select Case AbilityNumber
                    Case 0
                        Return "Dark chickens are killers on the battlefield and scare even the best trainers.  Agile and powerful, they defeat their foes by outsmarting them."
                    Case 1
                        Return "Hide - Allows the chicken to disappear making it almost impossible to attack for the next three rounds.  Costs 8 skill points."
                    Case 2
                        Return "Sneak - An attack that is 100% accurate and does extra damage because it is unpredictable.  Costs 6 skill points."
                    Case 3
                        Return "Mirror - Copies the chicken on the battlefield.  This mirror image cannot attack but it will take all damage for the next three turns.  Costs 10 skill points."
                    Case 4
                        Return "Hide"
                    Case 5
                        Return "Sneak"
                    Case 6
                        Return "Mirror"
                End Select

            Case 5  ' Demon
                Select Case AbilityNumber
                    Case 0
                        Return "Demon chickens are very agressive creatures that are also powerful in battle.  Although they have low defense, they can deflect fire based attacks and have incredible speed."
                    Case 1
                        Return "Shoot Fireball - Attack that does 2-10 damage.  Costs 3 skill points."
                    Case 2
                        Return "Frenzy - Allows the chicken to attack twice instead of once.  Costs 6 skill points."
                    Case 3
                        Return "Flare - A higher damage attack that does 6-20 damage.  Costs 10 skill points."
                    Case 4
                        Return "FBall"
                    Case 5
                        Return "Frnzy"
                    Case 6
                        Return "Flare"
                End Select
            Case 6  ' Rainbow
                Select Case AbilityNumber
                    Case 0
                        ' getRandomAbility draws its short labels from types 0 to 5 only, so it
                        ' never returns these Randm labels or the Robotic ones.
                        Return "These mysterious Rainbow chickens are a mix of all chickens in the world.  They may use any of their random abilities, although unpredictable, during battle."
                    Case 1
                        Return "Random - The rainbow chicken is granted a random level 1 ability each battle."
                    Case 2
                        Return "Random - The rainbow chicken is granted a random level 2 ability each battle."
                    Case 3
                        Return "Random - The rainbow chicken is granted a random level 3 ability each battle."
                    Case 4
                        Return "Randm"
                    Case 5
                        Return "Randm"
                    Case 6
                        Return "Randm"
                End Select
            Case 7  ' Robotic
            Select Case AbilityNumber
                Case 0
                    Return "Robotic chickens are mechanical prototypes that have incredible damage cabilities but extremly slow.  They cant use items but do have supportive skills."
                Case 1
                    Return "Might - Gain +1-6 attack for the next five turns.  Costs 10 skill points."
                Case 2
                    Return "Protect - Gain +3/+3 defense for the next five turns.  Costs 10 skill points."
                Case 3
                    Return "Haste - Gain 10% more speed.  Costs 10 skill points."
                Case 4
                    Return "Might"
                Case 5
                    Return "Protc"
                Case 6
                    Return "Haste"
            End Select
        End Select
        ' Reached for an ID outside 0 to 7, or for a known ID with AbilityNumber outside 0 to 6.
        Return "ERROR"
    End Function
    ''' <summary>
    ''' Returns text for trainer ID 0 to 6: AbilityNumber 0 is a short biography and 1 to 3 are
    ''' abilities written as "Name - effect". Several names recur across trainers, such as Command,
    ''' Protect, Nature and Training, and their effect texts are not always worded the same. Any
    ''' other ID or number returns "ERROR".
    ''' </summary>
    Public Function GetTrainerAbilityDescription(ByVal ID As Byte, ByVal AbilityNumber As Byte) As String
        Select Case ID
            Case 0
                Select Case AbilityNumber
                    Case 0
                        Return "Known throughout the region as a skilled but mysterious chicken fighter who is one with nature."
                    Case 1
                        ' Entries 1 to 3 start with "Name - ", the same shape hasTrainerAbility
                        ' looks for at the start of each TrainerAbilities entry.
                        Return "Nature - This ability allows chickens to have a +1 defense bonus against elemental skill attacks."
                    Case 2
                        Return "Skill - This ability allows chickens to use skills at a 10% less skill point cost."
                    Case 3
                        Return "Command - This ability allows chickens to start with 10 extra behavior points in battle."
                End Select
            Case 1
                Select Case AbilityNumber
                    Case 0
                        Return "Little is known about this chicken fighter except that he fancies pretty girls and fame of winning the tournament."
                    Case 1
                        Return "Haste - This ability allows chickens to have 10% more speed during battle."
                    Case 2
                        Return "Training - This ability allows chickens to train and level up faster, giving them 10% more exp earned."
                    Case 3
                        Return "Bribe - You gain 20% more cash win winning tournaments."
                End Select
            Case 2
                Select Case AbilityNumber
                    Case 0
                        Return "The younger sister of Kan, she grew up watching Myst, and dreamed about following her footsteps."
                    Case 1
                        Return "Protect - This ability gives chickens +1 defense in battle."
                    Case 2
                        Return "Tonic - All items do 50% more healing."
                    Case 3
                        Return "Command - This ability allows chickens to start with extra behavior points in battle."
                End Select
            Case 3
                Select Case AbilityNumber
                    Case 0
                        Return "An orphan and distrustful of everyone, she was abandoned by her parents and is out to find answers."
                    Case 1
                        Return "Nature - This ability allows chickens to have an extra resistance against the elements."
                    Case 2
                        Return "Training - This ability allows chickens to train and level up faster, giving them 10% more exp earned."
                    Case 3
                        Return "Protect - This ability gives chickens +1 defense in battle."
                End Select
            Case 4
                Select Case AbilityNumber
                    Case 0
                        Return "A general by nature, he trains his chickens accordingly and refuses to let any woman beat him."
                    Case 1
                        Return "Protect - This ability gives chickens +1 defense in battle."
                    Case 2
                        Return "Might - This ability gives chickens an extra +0-2 damage when it attacks."
                    Case 3
                        Return "Command - This ability allows chickens to start with extra behavior points in battle."
                End Select
            Case 5
                Select Case AbilityNumber
                    Case 0
                        Return "Known for her good looks, and famous for being the daughter of Mr. Rose, the founder of the Town Tournament."
                    Case 1
                        Return "Nature - This ability allows chickens to have an extra resistance against the elements."
                    Case 2
                        Return "Training - This ability allows chickens to train and level up faster, giving them 10% more exp earned."
                    Case 3
                        Return "Bribe - You gain 20% more cash win winning tournaments."
                End Select
            Case 6
                Select Case AbilityNumber
                    Case 0
                        Return "This infamous chicken fighter, and brother of Marlee, came the closest at beating Myst in last year's tournament."
                    Case 1
                        Return "Luck - This ability allows chickens to have 10% more luck."
                    Case 2
                        Return "Training - This ability allows chickens to train and level up faster, giving them 10% more exp earned."
                    Case 3
                        Return "Command - This ability allows chickens to start with 10 extra behavior points in battle."
                End Select
        End Select
        ' Reached for an ID outside 0 to 6, or for AbilityNumber outside 0 to 3.
        Return "ERROR"
    End Function

    ''' <summary>
    ''' Whether one of the trainer's TrainerAbilities is the one named, e.g. "Command" for
    ''' "Command - This ability allows chickens to start with ...".
    ''' </summary>
    Public Function hasTrainerAbility(ByVal ability As String) As Boolean
        ' InStr is 1-based and returns 0 when the text is absent, so "= 1" demands a match at the
        ' very start. Appending " - " keeps a name from matching a longer name that begins with
        ' the same letters. Or does not short-circuit, so all three entries are always tested, and
        ' an empty entry returns 0 and never matches.
        Return InStr(TrainerAbilities(0), ability + " - ") = 1 Or InStr(TrainerAbilities(1), ability + " - ") = 1 Or InStr(TrainerAbilities(2), ability + " - ") = 1
    End Function
    ''' <summary>
    ''' Every Play*Sound routine follows one pattern: rebuild FILENAME with GETPATH, append a file
    ''' under the Sounds folder and pass it to playTheSound, which does nothing when EnableSound is
    ''' 0.
    ''' </summary>
    Public Sub PlayClickSound()
        GETPATH()
        FILENAME = FILENAME + "Sounds\snd2.wav"
        playTheSound(FILENAME)
    End Sub
    Public Sub PlayMissSound()
        GETPATH()
        ' RAND(1, 2) returns only 1 or 2 with even odds, so these two cases cover every result and
        ' FILENAME always gets a file name.
        Select Case (RAND(1, 2))
            Case 1
                FILENAME = FILENAME + "Sounds\snd21.wav"
            Case 2
                FILENAME = FILENAME + "Sounds\snd22.wav"
        End Select
        playTheSound(FILENAME)
    End Sub
    Public Sub PlayCashSound()
        GETPATH()
        FILENAME = FILENAME + "Sounds\snd15.wav"
        playTheSound(FILENAME)

    End Sub
    Public Sub PlayPunchSound()
        GETPATH()
        ' RAND(24, 28) picks one of five files, snd24.wav to snd28.wav; ToString turns the number
        ' into the digits of the file name.
        FILENAME = FILENAME + "Sounds\snd" + RAND(24, 28).ToString + ".wav"
        playTheSound(FILENAME)
    End Sub
    Public Sub PlayFlameSound()
        GETPATH()
        FILENAME = FILENAME + "Sounds\snd14.wav"
        playTheSound(FILENAME)

    End Sub
    Public Sub PlaySelectSound()
        GETPATH()
        FILENAME = FILENAME + "Sounds\snd17.wav"
        playTheSound(FILENAME)
    End Sub
    Public Sub PlayConnectionSound()
        GETPATH()
        FILENAME = FILENAME + "Sounds\snd4.wav"
        playTheSound(FILENAME)

    End Sub
    Public Sub PlayItemSound()
        GETPATH()
        FILENAME = FILENAME + "Sounds\snd0.wav"
        playTheSound(FILENAME)
    End Sub
    Public Sub PlayWindSound()
        GETPATH()
        FILENAME = FILENAME + "Sounds\snd6.wav"
        playTheSound(FILENAME)

    End Sub
    Public Sub PlayStatusSound()
        GETPATH()
        FILENAME = FILENAME + "Sounds\snd5.wav"
        playTheSound(FILENAME)

    End Sub
    Public Sub PlayFireSound()
        GETPATH()
        FILENAME = FILENAME + "Sounds\snd7.wav"
        playTheSound(FILENAME)

    End Sub
    ''' <summary>
    ''' Returns a whole number from MIN to MAX, with both ends included. Rnd gives a value in [0,
    ''' 1), so Int(Rnd * width) lies in 0 to width - 1 before MIN is added.
    ''' </summary>
    Public Function RAND(ByVal MIN As Integer, ByVal MAX As Integer) As Integer
        ' Initialize the random-number generator.
        Randomize()
        ' Example: RAND(24, 28) has width 5; Rnd = 0.99 gives Int(4.95) = 4 and the result 28,
        ' while Rnd = 0 gives 24. Randomize without an argument reseeds from the system timer on
        ' every call.
        RAND = CInt(Int(Rnd() * (MAX - MIN + 1)) + MIN)
    End Function
    ''' <summary>
    ''' Resets the game state to its starting values: all twelve roster slots and their SelectArea
    ''' entries, the three medals and trainer abilities, and the single values that follow, such as
    ''' position, map, cash, record and rank. Afterwards getChickenCount returns 0, because every
    ''' rank is 0.
    ''' </summary>
    Public Sub CLEARMEMORY()
        Dim tempX As Byte
        For tempX = 0 To 11
            ChickenPower(tempX) = 0
            ChickenDefense(tempX) = 0
            ChickenSpeed(tempX) = 0
            ChickenHp(tempX) = 0
            ChickenHpMax(tempX) = 0
            ChickenMp(tempX) = 0
            ChickenMpMax(tempX) = 0
            ChickenName(tempX) = ""
            ChickenWeapon(tempX) = 0
            ChickenHelmet(tempX) = 0
            ChickenArmor(tempX) = 0
            ' These become empty strings, while resetChicken writes "0" into the same fields.
            ChickenSpecial1(tempX) = ""
            ChickenSpecial2(tempX) = ""
            ChickenSpecial3(tempX) = ""
            ChickenSpecial4(tempX) = ""
            ChickenSpecial5(tempX) = ""
            ChickenSpecial6(tempX) = ""
            ChickenType(tempX) = 0
            ChickenExperience(tempX) = 0
            ChickenRank(tempX) = 0
            ChickenExperienceNext(tempX) = 0
            SelectArea(tempX) = 0
        Next

        For tempX = 0 To 2
            Medals(tempX) = 0
            ' An empty TrainerAbilities entry never matches in hasTrainerAbility, so after this no
            ' trainer ability counts as held.
            TrainerAbilities(tempX) = ""
        Next
        HeroX = 0
        HeroY = 0
        TALK = 0
        MapLayer = 0
        moveDirection = 0
        MapX = 0
        MapY = 0
        CASH = 0
        WINS = 0
        LOSSES = 0
        RANK = 0
        USEDABILITY = 0
        WHOAMI = 0
        AREA = 0
    End Sub
    ''' <summary>
    ''' Plays Music\&lt;num&gt;.mid when EnableMidi is not 0. The first call creates backgroundMusic
    ''' from the file; later calls stop the current track and Open the new file on the same object,
    ''' so a single player is reused for the whole run.
    ''' </summary>
    Public Sub doMusic(ByRef num As Integer)
        ' if we dont want music than exit
        If EnableMidi = 0 Then Exit Sub
        GETPATH()
        ' num becomes the file name's digits, so music files are named by number only.
        FILENAME = FILENAME + "Music\" + num.ToString + ".mid"
        ' IsNothing tells the first call, which must construct the player, apart from later calls,
        ' which reuse it.
        If IsNothing(backgroundMusic) = True Then
            backgroundMusic = New Microsoft.DirectX.AudioVideoPlayback.Audio(FILENAME, True)
        Else
            backgroundMusic.Stop()
            backgroundMusic.Open(FILENAME)
        End If
        ' Removing before adding keeps exactly one MusicEnds subscription however often doMusic
        ' runs; delegates to the same shared method compare equal, so the removal finds any
        ' earlier one and is harmless when there is none.
        RemoveHandler backgroundMusic.Ending, New EventHandler(AddressOf MusicEnds)
        AddHandler backgroundMusic.Ending, New EventHandler(AddressOf MusicEnds)
        ' Play is called on both paths, after either construction or Open.
        backgroundMusic.Play()
    End Sub
    ''' <summary>
    ''' Runs when the current track raises Ending.
    ''' </summary>
    Private Sub MusicEnds(ByVal sender As Object, ByVal e As EventArgs)
        ' We just need to reset the music to the beginning but nothing more.
        backgroundMusic.CurrentPosition = 0
    End Sub
    ''' <summary>
    ''' Stops the track if one was ever created; backgroundMusic stays allocated, so the next
    ''' doMusic call reopens it instead of constructing a new player.
    ''' </summary>
    Public Sub noMusic()
        If IsNothing(backgroundMusic) = False Then
            backgroundMusic.Stop()
        End If
    End Sub
    ''' <summary>
    ''' Picks one of 22 opponents with equal odds and sets EnemyName and PictureEnemy together.
    ''' PictureEnemy is always the case number minus 1, so names and pictures pair by index 0 to 21,
    ''' and a new opponent needs both a new case and a matching picture index.
    ''' </summary>
    Public Sub getOpponentNAMES()
        Select Case RAND(1, 22)
            Case 1
                EnemyName = "Joey"
                PictureEnemy = 0
            Case 2
                EnemyName = "Ralph"
                PictureEnemy = 1
            Case 3
                EnemyName = "Tayo"
                PictureEnemy = 2
            Case 4
                EnemyName = "Chris"
                PictureEnemy = 3
            Case 5
                EnemyName = "Sandra"
                PictureEnemy = 4
            Case 6
                EnemyName = "Max"
                PictureEnemy = 5
            Case 7
                EnemyName = "Sai"
                PictureEnemy = 6
            Case 8
                EnemyName = "Ron"
                PictureEnemy = 7
            Case 9
                EnemyName = "Sonia"
                PictureEnemy = 8
            Case 10
                EnemyName = "Ray"
                PictureEnemy = 9
            Case 11
                EnemyName = "Karen"
                PictureEnemy = 10
            Case 12
                EnemyName = "Grace"
                PictureEnemy = 11
            Case 13
                EnemyName = "Tina"
                PictureEnemy = 12
            Case 14
                EnemyName = "Yori"
                PictureEnemy = 13
            Case 15
                EnemyName = "Justin"
                PictureEnemy = 14
            Case 16
                EnemyName = "Craig"
                PictureEnemy = 15
            Case 17
                EnemyName = "Martha"
                PictureEnemy = 16
            Case 18
                EnemyName = "Rose"
                PictureEnemy = 17
            Case 19
                EnemyName = "Tim"
                PictureEnemy = 18
            Case 20
                EnemyName = "Ki"
                PictureEnemy = 19
            Case 21
                EnemyName = "Charles"
                PictureEnemy = 20
            Case 22
                EnemyName = "Matthew"
                PictureEnemy = 21
        End Select

    End Sub
    ''' <summary>
    ''' Counts by finding the highest slot whose rank is not zero and returning that slot number
    ''' plus one. Gaps are not skipped: if ranks are set only in slots 0 and 3, the result is 4.
    ''' Callers therefore rely on the roster being packed, which removeChicken keeps true.
    ''' </summary>
    Public Function getChickenCount() As Byte
        ' Get last rank
        If ChickenRank(11) <> 0 Then getChickenCount = 12 : Exit Function
        If ChickenRank(10) <> 0 Then getChickenCount = 11 : Exit Function
        If ChickenRank(9) <> 0 Then getChickenCount = 10 : Exit Function
        If ChickenRank(8) <> 0 Then getChickenCount = 9 : Exit Function
        If ChickenRank(7) <> 0 Then getChickenCount = 8 : Exit Function
        If ChickenRank(6) <> 0 Then getChickenCount = 7 : Exit Function
        If ChickenRank(5) <> 0 Then getChickenCount = 6 : Exit Function
        If ChickenRank(4) <> 0 Then getChickenCount = 5 : Exit Function
        If ChickenRank(3) <> 0 Then getChickenCount = 4 : Exit Function
        If ChickenRank(2) <> 0 Then getChickenCount = 3 : Exit Function
        If ChickenRank(1) <> 0 Then getChickenCount = 2 : Exit Function
        If ChickenRank(0) <> 0 Then getChickenCount = 1 : Exit Function

        ' Reached only when all twelve ranks are 0.
        getChickenCount = 0

    End Function
    ''' <summary>
    ''' Returns a random stat gain for ChickenTypeID 0 to 7. StatTypeId 0 is health, 1 skill
    ''' points, 2 power, 3 speed and 4 defense. An unknown type or stat returns -1.
    ''' </summary>
    Public Function getChickenStats(ByVal ChickenTypeID As Integer, ByVal StatTypeId As Byte) As Integer
        Select Case ChickenTypeID
            ' RAND includes both ends, so a range such as RAND(0, 1) yields no gain half the time.
            Case 0 ' sky
                Select Case StatTypeId
                    Case 0
                        Return RAND(3, 5) ' health
                    Case 1
                        Return RAND(2, 3) ' skill points
                    Case 2
                        Return RAND(0, 1) ' power
                    Case 3
                        Return RAND(0, 1) ' speed
                    Case 4
                        Return RAND(1, 3) ' defense
                End Select
            Case 1  ' arctic
                Select Case StatTypeId
                    Case 0
                        Return RAND(3, 5) ' health
                    Case 1
                        Return RAND(2, 3) ' skill points
                    Case 2
                        Return RAND(1, 2) ' power
                    Case 3
                        Return RAND(1, 2) ' speed
                    Case 4
                        Return RAND(0, 2) ' defense
                End Select
            Case 2 ' aqua
                Select Case StatTypeId
                    Case 0
                        Return RAND(3, 5) ' health
                    Case 1
                        Return RAND(2, 3) ' skill points
                    Case 2
                        Return RAND(0, 2) ' power
                    Case 3
                        Return RAND(1, 2) ' speed
                    Case 4
                        Return RAND(0, 2) ' defense
                End Select
            Case 3  ' earth
                Select Case StatTypeId
                    Case 0
                        ' Earth has the highest health range apart from Robotic, 4 to 6 per roll,
                        ' and the lowest defense range, 0 to 1.
                        Return RAND(4, 6) ' health
                    Case 1
                        Return RAND(2, 3) ' skill points
                    Case 2
                        Return RAND(1, 2) ' power
                    Case 3
                        Return RAND(1, 2) ' speed
                    Case 4
                        Return RAND(0, 1) ' defense
                End Select
            Case 4 'dark
                Select Case StatTypeId
                    Case 0
                        Return RAND(3, 5) ' health
                    Case 1
                        Return RAND(2, 3) ' skill points
                    Case 2
                        Return RAND(1, 2) ' power
                    Case 3
                        Return RAND(1, 2) ' speed
                    Case 4
                        Return RAND(1, 2) ' defense
                End Select
            Case 5  ' demon
                Select Case StatTypeId
                    Case 0
                        Return RAND(3, 5) ' health
                    Case 1
                        Return RAND(2, 3) ' skill points
                    Case 2
                        Return RAND(1, 3) ' power
                    Case 3
                        Return RAND(0, 1) ' speed
                    Case 4
                        Return RAND(1, 3) ' defense
                End Select
            ' Rainbow's five ranges are the same as Dark's.
            Case 6  ' rainbow
                Select Case StatTypeId
                    Case 0
                        Return RAND(3, 5) ' health
                    Case 1
                        Return RAND(2, 3) ' skill points
                    Case 2
                        Return RAND(1, 2) ' power
                    Case 3
                        Return RAND(1, 2) ' speed
                    Case 4
                        Return RAND(1, 2) ' defense
                End Select
            ' Robotic gains the most health, power and speed per roll, 5 to 6, 2 to 5 and 2 to 5,
            ' but can gain no skill points, since its range starts at 0.
            Case 7  ' robotic
                Select Case StatTypeId
                    Case 0
                        Return RAND(5, 6) ' health
                    Case 1
                        Return RAND(0, 2) ' skill points
                    Case 2
                        Return RAND(2, 5) ' power
                    Case 3
                        Return RAND(2, 5) ' speed
                    Case 4
                        Return RAND(0, 1) ' defense
                End Select
        End Select
        ' Reached when ChickenTypeID is outside 0 to 7 or StatTypeId is outside 0 to 4; a caller
        ' that adds the result to a stat would lower it by 1.
        Return -1
    End Function
    ''' <summary>
    ''' Returns one of 78 names, one per case number with equal odds. Martha appears at both 10 and
    ''' 55, so it comes up with odds of 2 in 78. Case Else is reached only if the RAND range is
    ''' widened beyond the listed cases.
    ''' </summary>
    Public Function getRandomChickenName() As String
        Select Case RAND(1, 78)
            Case 1
                getRandomChickenName = "Bobo"
            Case 2
                getRandomChickenName = "Benny"
            Case 3
                getRandomChickenName = "Kenny"
            Case 4
                getRandomChickenName = "Sam"
            Case 5
                getRandomChickenName = "Buzzy"
            Case 6
                getRandomChickenName = "Poko"
            Case 7
                getRandomChickenName = "Pico"
            Case 8
                getRandomChickenName = "Henry"
            Case 9
                getRandomChickenName = "Francis"
            Case 10
                getRandomChickenName = "Martha"
            Case 11
                getRandomChickenName = "Hip"
            Case 12
                getRandomChickenName = "Coco"
            Case 13
                getRandomChickenName = "Kiki"
            Case 14
                getRandomChickenName = "Max"
            Case 15
                getRandomChickenName = "Skip"
            Case 16
                getRandomChickenName = "Pup"
            Case 17
                getRandomChickenName = "Alvin"
            Case 18
                getRandomChickenName = "Itchy"
            Case 19
                getRandomChickenName = "Scratchy"
            Case 20
                getRandomChickenName = "Joe"
            Case 21
                getRandomChickenName = "Fred"
            Case 22
                getRandomChickenName = "Alf"
            Case 23
                getRandomChickenName = "Alfred"
            Case 24
                getRandomChickenName = "Bip"
            Case 25
                getRandomChickenName = "Lani"
            Case 26
                getRandomChickenName = "Rex"
            Case 27
                getRandomChickenName = "Nemo"
            Case 28
                getRandomChickenName = "Minnie"
            Case 29
                getRandomChickenName = "Bapo"
            Case 30
                getRandomChickenName = "Nick"
            Case 31
                getRandomChickenName = "Maxwell"
            Case 32
                getRandomChickenName = "Erin"
            Case 33
                getRandomChickenName = "Fricks"
            Case 34
                getRandomChickenName = "Zippy"
            Case 35
                getRandomChickenName = "Poppy"
            Case 36
                getRandomChickenName = "Andrea"
            Case 37
                getRandomChickenName = "Andrew"
            Case 38
                getRandomChickenName = "Wanky"
            Case 39
                getRandomChickenName = "Nero"
            Case 40
                getRandomChickenName = "Mint"
            Case 41
                getRandomChickenName = "Topo"
            Case 42
                getRandomChickenName = "Briggs"
            Case 43
                getRandomChickenName = "Camille"
            Case 44
                getRandomChickenName = "Wort"
            Case 45
                getRandomChickenName = "Victor"
            Case 46
                getRandomChickenName = "Sami"
            Case 47
                getRandomChickenName = "Maurice"
            Case 48
                getRandomChickenName = "Lilo"
            Case 49
                getRandomChickenName = "Jacob"
            Case 50
                getRandomChickenName = "Jack"
            Case 51
                getRandomChickenName = "Umi"
            Case 52
                getRandomChickenName = "Frank"
            Case 53
                getRandomChickenName = "Mickey"
            Case 54
                getRandomChickenName = "Matt"
            Case 55
                getRandomChickenName = "Martha"
            Case 56
                getRandomChickenName = "Opi"
            Case 57
                getRandomChickenName = "Kit"
            Case 58
                getRandomChickenName = "Ren"
            Case 59
                getRandomChickenName = "Stimpy"
            Case 60
                getRandomChickenName = "Stompy"
            Case 61
                getRandomChickenName = "Elvis"
            Case 62
                getRandomChickenName = "Fuzz"
            Case 63
                getRandomChickenName = "Homer"
            Case 64
                getRandomChickenName = "Bart"
            Case 65
                getRandomChickenName = "Moe"
            Case 66
                getRandomChickenName = "Flander"
            Case 67
                getRandomChickenName = "Jim"
            Case 68
                getRandomChickenName = "Sal"
            Case 69
                getRandomChickenName = "Spikey"
            Case 70
                getRandomChickenName = "Oreo"
            Case 71
                getRandomChickenName = "Tanya"
            Case 72
                getRandomChickenName = "Obama"
            Case 73
                getRandomChickenName = "Elliot"
            Case 74
                getRandomChickenName = "Cloe"
            Case 75
                getRandomChickenName = "Rudalph"
            Case 76
                getRandomChickenName = "Frodo"
            Case 77
                getRandomChickenName = "Mimi"
            Case 78
                getRandomChickenName = "Jake"
            Case Else
                getRandomChickenName = "ERROR"
        End Select

    End Function
    ''' <summary>
    ''' Looks up the experience figure for theLevel from 2 to 51; any other level, including 1 and
    ''' 0, returns -1. Example: getExpNext(12) = 250 and getExpNext(41) = 15000. The figures never
    ''' decrease as the level rises.
    ''' </summary>
    Public Function getExpNext(ByVal theLevel As Integer) As Integer
        Select Case theLevel
            Case 2
                getExpNext = 10
            Case 3
                getExpNext = 20
            Case 4
                getExpNext = 40
            Case 5
                getExpNext = 60
            Case 6
                getExpNext = 80
            Case 7
                getExpNext = 100
            Case 8
                getExpNext = 125
            Case 9
                getExpNext = 150
            Case 10
                getExpNext = 175
            Case 11
                getExpNext = 200
            Case 12
                getExpNext = 250
            Case 13
                getExpNext = 300
            Case 14
                getExpNext = 350
            Case 15
                getExpNext = 400
            Case 16
                getExpNext = 500
            Case 17
                getExpNext = 600
            Case 18
                getExpNext = 700
            Case 19
                getExpNext = 800
            Case 20
                getExpNext = 900
            Case 21
                getExpNext = 1000
            Case 22
                getExpNext = 1200
            Case 23
                getExpNext = 1400
            Case 24
                getExpNext = 1600
            Case 25
                getExpNext = 1800
            Case 26
                getExpNext = 2000
            Case 27
                getExpNext = 2300
            Case 28
                getExpNext = 2600
            Case 29
                getExpNext = 2900
            Case 30
                getExpNext = 3200
            Case 31
                getExpNext = 3500
            Case 32
                getExpNext = 4000
            Case 33
                getExpNext = 4500
            Case 34
                getExpNext = 5000
            Case 35
                getExpNext = 5500
            Case 36
                getExpNext = 6000
            Case 37
                getExpNext = 7000
            Case 38
                getExpNext = 8000
            Case 39
                getExpNext = 9000
            Case 40
                getExpNext = 10000
            Case 41
                getExpNext = 15000
            Case 42
                getExpNext = 20000
            Case 43
                getExpNext = 25000
            Case 44
                getExpNext = 30000
            Case 45
                getExpNext = 35000
            Case 46
                getExpNext = 40000
            Case 47
                getExpNext = 50000
            Case 48
                getExpNext = 60000
            Case 49
                getExpNext = 75000
            Case 50
                getExpNext = 99999
            Case 51
                getExpNext = 999999
            ' Callers comparing experience against this result should treat -1 as no further
            ' level.
            Case Else
                getExpNext = -1
        End Select

    End Function
    ''' <summary>
    ''' Removes the chicken in slot CHICKENSELECTED by moving every later slot down by one, then
    ''' clearing the last occupied slot. CHICKENSELECTED must already hold the slot to remove, and
    ''' the roster must be packed from slot 0. Example: with 5 chickens and CHICKENSELECTED = 1,
    ''' slots 2 to 4 move into 1 to 3 and slot 4 is reset.
    ''' </summary>
    Public Sub removeChicken()
        Dim tempX As Integer
        Dim lastChicken As Integer
        ' Dont remove if you have 1 chicken or less
        If ChickenRank(0) = 0 AndAlso ChickenRank(1) = 0 AndAlso ChickenRank(2) = 0 AndAlso ChickenRank(3) = 0 AndAlso ChickenRank(4) = 0 AndAlso ChickenRank(5) = 0 AndAlso ChickenRank(6) = 0 AndAlso ChickenRank(7) = 0 AndAlso ChickenRank(8) = 0 AndAlso ChickenRank(9) = 0 AndAlso ChickenRank(10) = 0 AndAlso ChickenRank(11) = 0 Then Exit Sub
        ' A single chicken is kept, so this routine never empties the roster.
        If getChickenCount() = 1 Then Exit Sub
        ' getChickenCount is one more than the last occupied slot, so lastChicken is that slot's
        ' index, for example 4 when five chickens fill slots 0 to 4.
        lastChicken = getChickenCount() - 1
        ' Copying upward from CHICKENSELECTED + 1 moves each slot before it is overwritten. When
        ' CHICKENSELECTED is already the last slot, the range is empty and only the reset below
        ' runs.
        For tempX = CHICKENSELECTED + 1 To lastChicken
            ChickenRank(tempX - 1) = ChickenRank(tempX)
            ChickenPower(tempX - 1) = ChickenPower(tempX)
            ChickenDefense(tempX - 1) = ChickenDefense(tempX)
            ChickenSpeed(tempX - 1) = ChickenSpeed(tempX)
            ChickenHp(tempX - 1) = ChickenHp(tempX)
            ChickenHpMax(tempX - 1) = ChickenHpMax(tempX)
            ChickenMp(tempX - 1) = ChickenMp(tempX)
            ChickenMpMax(tempX - 1) = ChickenMpMax(tempX)
            ChickenName(tempX - 1) = ChickenName(tempX)
            ChickenWeapon(tempX - 1) = ChickenWeapon(tempX)
            ChickenArmor(tempX - 1) = ChickenArmor(tempX)
            ChickenHelmet(tempX - 1) = ChickenHelmet(tempX)
            ChickenSpecial1(tempX - 1) = ChickenSpecial1(tempX)
            ChickenSpecial2(tempX - 1) = ChickenSpecial2(tempX)
            ChickenSpecial3(tempX - 1) = ChickenSpecial3(tempX)
            ChickenSpecial4(tempX - 1) = ChickenSpecial4(tempX)
            ChickenSpecial5(tempX - 1) = ChickenSpecial5(tempX)
            ChickenSpecial6(tempX - 1) = ChickenSpecial6(tempX)
            ChickenExperience(tempX - 1) = ChickenExperience(tempX)
            ChickenType(tempX - 1) = ChickenType(tempX)
            ChickenExperienceNext(tempX - 1) = ChickenExperienceNext(tempX)
            ' Win, loss and forfeit tallies move down with their chicken as well.
            chickenWins(tempX - 1) = chickenWins(tempX)
            chickenLosses(tempX - 1) = chickenLosses(tempX)
            chickenForfeits(tempX - 1) = chickenForfeits(tempX)
        Next tempX
        ' After the shift, the last slot duplicates the one before it, so clearing it keeps the
        ' roster packed.
        resetChicken(lastChicken)
    End Sub
    ''' <summary>
    ''' Plays theFile through a new DirectX Audio object on each call, unless EnableSound is 0.
    ''' </summary>
    Public Sub playTheSound(ByVal theFile As String)
        If EnableSound = 0 Then Exit Sub
        Dim sound As Microsoft.DirectX.AudioVideoPlayback.Audio = New Microsoft.DirectX.AudioVideoPlayback.Audio(theFile)
        sound.Play()
    End Sub
    ''' <summary>
    ''' Sets the enemy's starting stats for chicken type 0 to 7. The figures match setMinHeroStats
    ''' type for type, so a change to one table belongs in the other as well; types 1 and 2 share
    ''' identical values. An unknown type leaves the enemy fields as they were.
    ''' </summary>
    Public Sub setMinEnemyStats(ByVal theType As Integer)
        Select Case theType
            Case 0
                ChickenHpMaxEnemy = 5
                ChickenMpMaxEnemy = 5
                ChickenPowerEnemy = 3
                ChickenDefenseEnemy = 2
                ChickenSpeedEnemy = 5
            Case 1
                ChickenHpMaxEnemy = 6
                ChickenMpMaxEnemy = 3
                ChickenPowerEnemy = 4
                ChickenDefenseEnemy = 3
                ChickenSpeedEnemy = 4
            Case 2
                ChickenHpMaxEnemy = 6
                ChickenMpMaxEnemy = 3
                ChickenPowerEnemy = 4
                ChickenDefenseEnemy = 3
                ChickenSpeedEnemy = 4
            Case 3
                ChickenHpMaxEnemy = 7
                ChickenMpMaxEnemy = 3
                ChickenPowerEnemy = 3
                ChickenDefenseEnemy = 5
                ChickenSpeedEnemy = 2
            Case 4
                ChickenHpMaxEnemy = 5
                ChickenMpMaxEnemy = 5
                ChickenPowerEnemy = 5
                ChickenDefenseEnemy = 2
                ChickenSpeedEnemy = 5
            Case 5
                ChickenHpMaxEnemy = 6
                ChickenMpMaxEnemy = 5
                ChickenPowerEnemy = 4
                ChickenDefenseEnemy = 3
                ChickenSpeedEnemy = 3
            Case 6
                ChickenHpMaxEnemy = 6
                ChickenMpMaxEnemy = 4
                ChickenPowerEnemy = 4
                ChickenDefenseEnemy = 4
                ChickenSpeedEnemy = 4
            Case 7
                ' Robotic starts with the most health but the lowest skill points and speed of all
                ' eight types.
                ChickenHpMaxEnemy = 10
                ChickenMpMaxEnemy = 2
                ChickenPowerEnemy = 5
                ChickenDefenseEnemy = 5
                ChickenSpeedEnemy = 1
        End Select

    End Sub
    ''' <summary>
    ''' Writes the same starting stats as setMinEnemyStats into roster slot theChicken. Only the
    ''' maximums, power, defense and speed are set; current health and skill points are left alone.
    ''' </summary>
    Public Sub setMinHeroStats(ByVal theType As Integer, ByVal theChicken As Byte)
        Select Case theType
            Case 0
                ChickenHpMax(theChicken) = 5
                ChickenMpMax(theChicken) = 5
                ChickenPower(theChicken) = 3
                ChickenDefense(theChicken) = 2
                ChickenSpeed(theChicken) = 5
            Case 1
                ChickenHpMax(theChicken) = 6
                ChickenMpMax(theChicken) = 3
                ChickenPower(theChicken) = 4
                ChickenDefense(theChicken) = 3
                ChickenSpeed(theChicken) = 4
            Case 2
                ChickenHpMax(theChicken) = 6
                ChickenMpMax(theChicken) = 3
                ChickenPower(theChicken) = 4
                ChickenDefense(theChicken) = 3
                ChickenSpeed(theChicken) = 4
            Case 3
                ChickenHpMax(theChicken) = 7
                ChickenMpMax(theChicken) = 3
                ChickenPower(theChicken) = 3
                ChickenDefense(theChicken) = 5
                ChickenSpeed(theChicken) = 2
            Case 4
                ChickenHpMax(theChicken) = 5
                ChickenMpMax(theChicken) = 5
                ChickenPower(theChicken) = 5
                ChickenDefense(theChicken) = 2
                ChickenSpeed(theChicken) = 5
            Case 5
                ChickenHpMax(theChicken) = 6
                ChickenMpMax(theChicken) = 5
                ChickenPower(theChicken) = 4
                ChickenDefense(theChicken) = 3
                ChickenSpeed(theChicken) = 3
            Case 6
                ChickenHpMax(theChicken) = 6
                ChickenMpMax(theChicken) = 4
                ChickenPower(theChicken) = 4
                ChickenDefense(theChicken) = 4
                ChickenSpeed(theChicken) = 4
            Case 7
                ChickenHpMax(theChicken) = 10
                ChickenMpMax(theChicken) = 2
                ChickenPower(theChicken) = 5
                ChickenDefense(theChicken) = 5
                ChickenSpeed(theChicken) = 1
        End Select

    End Sub
    ''' <summary>
    ''' Caps each enemy stat at its type's maximum. Only values above a cap change, and lower values
    ''' are kept. Example: for type 7 a speed of 45 becomes 30, while 20 stays 20. An unknown type
    ''' is not capped.
    ''' </summary>
    Public Sub setMaxEnemyStats(ByVal theType As Integer)
        Select Case theType
            Case 0
                If ChickenHpMaxEnemy > 150 Then ChickenHpMaxEnemy = 150
                If ChickenMpMaxEnemy > 100 Then ChickenMpMaxEnemy = 100
                If ChickenPowerEnemy > 50 Then ChickenPowerEnemy = 50
                If ChickenDefenseEnemy > 50 Then ChickenDefenseEnemy = 50
                If ChickenSpeedEnemy > 100 Then ChickenSpeedEnemy = 100
            Case 1
                If ChickenHpMaxEnemy > 150 Then ChickenHpMaxEnemy = 150
                If ChickenMpMaxEnemy > 80 Then ChickenMpMaxEnemy = 80
                If ChickenPowerEnemy > 70 Then ChickenPowerEnemy = 70
                If ChickenDefenseEnemy > 100 Then ChickenDefenseEnemy = 100
                If ChickenSpeedEnemy > 70 Then ChickenSpeedEnemy = 70
            Case 2
                If ChickenHpMaxEnemy > 180 Then ChickenHpMaxEnemy = 180
                If ChickenMpMaxEnemy > 80 Then ChickenMpMaxEnemy = 80
                If ChickenPowerEnemy > 70 Then ChickenPowerEnemy = 70
                If ChickenDefenseEnemy > 60 Then ChickenDefenseEnemy = 60
                If ChickenSpeedEnemy > 70 Then ChickenSpeedEnemy = 70
            Case 3
                If ChickenHpMaxEnemy > 200 Then ChickenHpMaxEnemy = 200
                If ChickenMpMaxEnemy > 80 Then ChickenMpMaxEnemy = 80
                If ChickenPowerEnemy > 70 Then ChickenPowerEnemy = 70
                If ChickenDefenseEnemy > 100 Then ChickenDefenseEnemy = 100
                If ChickenSpeedEnemy > 50 Then ChickenSpeedEnemy = 50
            Case 4
                If ChickenHpMaxEnemy > 150 Then ChickenHpMaxEnemy = 150
                If ChickenMpMaxEnemy > 100 Then ChickenMpMaxEnemy = 100
                If ChickenPowerEnemy > 80 Then ChickenPowerEnemy = 80
                If ChickenDefenseEnemy > 70 Then ChickenDefenseEnemy = 70
                If ChickenSpeedEnemy > 80 Then ChickenSpeedEnemy = 80
            Case 5
                If ChickenHpMaxEnemy > 150 Then ChickenHpMaxEnemy = 150
                If ChickenMpMaxEnemy > 70 Then ChickenMpMaxEnemy = 70
                If ChickenPowerEnemy > 100 Then ChickenPowerEnemy = 100
                If ChickenDefenseEnemy > 50 Then ChickenDefenseEnemy = 50
                If ChickenSpeedEnemy > 100 Then ChickenSpeedEnemy = 100
            Case 6
                If ChickenHpMaxEnemy > 150 Then ChickenHpMaxEnemy = 150
                If ChickenMpMaxEnemy > 70 Then ChickenMpMaxEnemy = 70
                If ChickenPowerEnemy > 70 Then ChickenPowerEnemy = 70
                If ChickenDefenseEnemy > 70 Then ChickenDefenseEnemy = 70
                If ChickenSpeedEnemy > 70 Then ChickenSpeedEnemy = 70
            Case 7
                If ChickenHpMaxEnemy > 200 Then ChickenHpMaxEnemy = 200
                If ChickenMpMaxEnemy > 50 Then ChickenMpMaxEnemy = 50
                If ChickenPowerEnemy > 100 Then ChickenPowerEnemy = 100
                If ChickenDefenseEnemy > 100 Then ChickenDefenseEnemy = 100
                If ChickenSpeedEnemy > 30 Then ChickenSpeedEnemy = 30

        End Select

    End Sub
    ''' <summary>
    ''' Applies the same caps as setMaxEnemyStats to roster slot theChicken, so the two tables must
    ''' stay in step.
    ''' </summary>
    Public Sub setMaxHeroStats(ByVal theType As Integer, ByVal theChicken As Byte)
        Select Case theType
            Case 0
                If ChickenHpMax(theChicken) > 150 Then ChickenHpMax(theChicken) = 150
                If ChickenMpMax(theChicken) > 100 Then ChickenMpMax(theChicken) = 100
                If ChickenPower(theChicken) > 50 Then ChickenPower(theChicken) = 50
                If ChickenDefense(theChicken) > 50 Then ChickenDefense(theChicken) = 50
                If ChickenSpeed(theChicken) > 100 Then ChickenSpeed(theChicken) = 100
            Case 1
                If ChickenHpMax(theChicken) > 150 Then ChickenHpMax(theChicken) = 150
                If ChickenMpMax(theChicken) > 80 Then ChickenMpMax(theChicken) = 80
                If ChickenPower(theChicken) > 70 Then ChickenPower(theChicken) = 70
                If ChickenDefense(theChicken) > 100 Then ChickenDefense(theChicken) = 100
                If ChickenSpeed(theChicken) > 70 Then ChickenSpeed(theChicken) = 70
            Case 2
                If ChickenHpMax(theChicken) > 180 Then ChickenHpMax(theChicken) = 180
                If ChickenMpMax(theChicken) > 80 Then ChickenMpMax(theChicken) = 80
                If ChickenPower(theChicken) > 70 Then ChickenPower(theChicken) = 70
                If ChickenDefense(theChicken) > 60 Then ChickenDefense(theChicken) = 60
                If ChickenSpeed(theChicken) > 70 Then ChickenSpeed(theChicken) = 70
            Case 3
                If ChickenHpMax(theChicken) > 200 Then ChickenHpMax(theChicken) = 200
                If ChickenMpMax(theChicken) > 80 Then ChickenMpMax(theChicken) = 80
                If ChickenPower(theChicken) > 70 Then ChickenPower(theChicken) = 70
                If ChickenDefense(theChicken) > 100 Then ChickenDefense(theChicken) = 100
                If ChickenSpeed(theChicken) > 50 Then ChickenSpeed(theChicken) = 50
            Case 4
                If ChickenHpMax(theChicken) > 150 Then ChickenHpMax(theChicken) = 150
                If ChickenMpMax(theChicken) > 100 Then ChickenMpMax(theChicken) = 100
                If ChickenPower(theChicken) > 80 Then ChickenPower(theChicken) = 80
                If ChickenDefense(theChicken) > 70 Then ChickenDefense(theChicken) = 70
                If ChickenSpeed(theChicken) > 80 Then ChickenSpeed(theChicken) = 80
            Case 5
                If ChickenHpMax(theChicken) > 150 Then ChickenHpMax(theChicken) = 150
                If ChickenMpMax(theChicken) > 70 Then ChickenMpMax(theChicken) = 70
                If ChickenPower(theChicken) > 100 Then ChickenPower(theChicken) = 100
                If ChickenDefense(theChicken) > 50 Then ChickenDefense(theChicken) = 50
                If ChickenSpeed(theChicken) > 100 Then ChickenSpeed(theChicken) = 100
            Case 6
                If ChickenHpMax(theChicken) > 150 Then ChickenHpMax(theChicken) = 150
                If ChickenMpMax(theChicken) > 70 Then ChickenMpMax(theChicken) = 70
                If ChickenPower(theChicken) > 70 Then ChickenPower(theChicken) = 70
                If ChickenDefense(theChicken) > 70 Then ChickenDefense(theChicken) = 70
                If ChickenSpeed(theChicken) > 70 Then ChickenSpeed(theChicken) = 70
            Case 7
                If ChickenHpMax(theChicken) > 200 Then ChickenHpMax(theChicken) = 200
                If ChickenMpMax(theChicken) > 50 Then ChickenMpMax(theChicken) = 50
                If ChickenPower(theChicken) > 100 Then ChickenPower(theChicken) = 100
                If ChickenDefense(theChicken) > 100 Then ChickenDefense(theChicken) = 100
                If ChickenSpeed(theChicken) > 30 Then ChickenSpeed(theChicken) = 30

        End Select

    End Sub
    ''' <summary>
    ''' Reads what has arrived and splits it at "^" into messages (element 0, the text before the
    ''' first caret, is never one). Bytes above 127 decode as "?". The message kept from the last
    ''' read is finished by this one, and this read's last message, which may still be cut off, is
    ''' left out and kept for the next.
    ''' </summary>
    Public Function receiveMessages(ByRef kept As String) As String()
        ' VB array bounds are inclusive, so this array holds ReceiveBufferSize + 1 bytes, one more
        ' than Read is asked for.
        Dim bytes(tcpClient.ReceiveBufferSize) As Byte
        Dim count As Integer
        ' Read runs only when data is waiting, so the call does not wait for input; otherwise
        ' count stays 0 and no new text is added.
        If networkStream.DataAvailable Then count = networkStream.Read(bytes, 0, tcpClient.ReceiveBufferSize)
        ' Example: kept = "^ab" and the read brings "c^de^f". The joined text "^abc^de^f" splits
        ' into "", "abc", "de" and "f".
        Dim messages() As String = Split(kept & System.Text.Encoding.ASCII.GetString(bytes, 0, count), "^")
        kept = ""
        ' Continuing the example, kept becomes "^f" and the array returned is "", "abc", "de", "".
        ' The restored leading caret lets the next split put the fragment back into its own
        ' element. When nothing was read, kept is emptied and the held fragment comes back as the
        ' last element, "f", instead.
        If count > 0 Then kept = "^" & messages(messages.Length - 1) : messages(messages.Length - 1) = ""
        Return messages
    End Function
    ''' <summary>
    ''' Sends theData as ASCII bytes, in which characters above 127 become "?", and returns at once
    ''' while ISCONNECTED is False.
    ''' </summary>
    Public Sub sendData(ByVal theData As String)
        ' send data
        On Error GoTo losterror
        If ISCONNECTED = False Then Exit Sub
        Dim sendBytes As Byte() = System.Text.Encoding.ASCII.GetBytes(theData)

        networkStream.Write(sendBytes, 0, sendBytes.Length)
        Exit Sub
' Any write failure is treated as a lost connection. The flag is cleared first, so later sendData
' calls return at once; then the listener is stopped when WHOAMI is 1, and the stream and client
' are closed.
losterror:
        ISCONNECTED = False
        If WHOAMI = 1 Then myListener.Stop()
        networkStream.Close()
        tcpClient.Close()
        MsgBox("Disconnected!")
    End Sub
    ''' <summary>
    ''' Returns the short label of a random ability for theLevel, using label numbers 4 to 6 for
    ''' levels 1 to 3. Example: theLevel 2 with type 4 drawn gives "Sneak". Rainbow and Robotic
    ''' labels never come back, because RAND(0, 5) stops at 5.
    ''' </summary>
    Public Function getRandomAbility(ByVal theLevel As Integer) As String

        getRandomAbility = GetChickenAbilityDescription(RAND(0, 5), theLevel + 3)
    End Function



    ''' <summary>
    ''' Appends one time-stamped line to server.log, which is stored through Encrypt between writes.
    ''' An existing log is first passed through Decrypt into server.log.bak, the line is appended to
    ''' the .bak, Encrypt writes the .bak back over server.log, and the .bak is deleted. Encrypting
    ''' or deleting before the append would lose the new line.
    ''' </summary>
    Public Sub setServerLog(ByVal theString As String)
        ' Start logs
        GETPATH()
        ' If server.log does not exist, AppendText below creates the .bak from scratch, so the
        ' first call starts a new log.
        FILENAME = FILENAME + "server.log"
        ' Does the log file exist?
        If IO.File.Exists(FILENAME) = True Then
            ' Decrypt log file
            Decrypt(FILENAME, FILENAME & ".bak")
        End If
        ' Create and open the file to write log.
        Dim MLog As System.IO.StreamWriter = System.IO.File.AppendText(FILENAME & ".bak")
        ' Two spaces separate the local date and time text from the message.
        MLog.WriteLine(DateTime.Now.ToString + "  " + theString)
        ' The writer has to be closed before Encrypt reads the .bak, or the new line may not yet
        ' be on disk.
        MLog.Close()
        ' Encrypt the log file
        Encrypt((FILENAME & ".bak"), FILENAME)
        ' Delete the decrypted copy
        IO.File.Delete(FILENAME & ".bak")

    End Sub

    ''' <summary>
    ''' What one of Items(theItem) restores to a chicken with these maximums, for the player's
    ''' chickens and the enemy's alike: Seed, Berry and the yellow and green potions heal, Prozac and
    ''' the blue and purple potions restore skill points, and the red potion restores both.
    ''' </summary>
    Public Sub getItemGain(ByVal theItem As Integer, ByVal hpMax As Integer, ByVal mpMax As Integer, ByRef hpGain As Integer, ByRef mpGain As Integer)
        ' Both outputs start at 0, so an item number outside 0 to 7 grants nothing. The green and
        ' red potions take the chicken's own maximums, so they refill it whatever its size.
        hpGain = 0
        mpGain = 0
        Select Case theItem
            Case 0 : hpGain = 10                                    'SEED
            Case 1 : mpGain = 10                                    'PROZAC
            Case 2 : hpGain = 25                                    'BERRY
            Case 3 : mpGain = 25                                    'BLUE POTION
            Case 4 : hpGain = 50                                    'YELLOW POTION
            Case 5 : mpGain = 50                                    'PURPLE POTION
            Case 6 : hpGain = hpMax                                 'GREEN POTION
            Case 7 : hpGain = hpMax : mpGain = mpMax                'RED POTION
        End Select
    End Sub

    ''' <summary>
    ''' Uses one of Items(theItem) on roster slot theChicken, the same rule in battle and out of it:
    ''' getItemGain's health and skill points, each capped at the maximum. The trainer's Tonic makes
    ''' every item heal half as much again. Returns False, doing nothing, when there is none of that
    ''' item.
    ''' </summary>
    Public Function useItem(ByVal theItem As Integer, ByVal theChicken As Integer) As Boolean
        Dim hpGain, mpGain As Integer
        ' Stock is checked first, so a missing item neither restores anything nor is spent.
        If Items(theItem) <= 0 Then Return False
        getItemGain(theItem, ChickenHpMax(theChicken), ChickenMpMax(theChicken), hpGain, mpGain)
        If hasTrainerAbility("Tonic") Then
            ' CInt rounds halves to the nearest even number: a Berry's 25 becomes 37.5 and rounds
            ' to 38, a Seed's 10 becomes 15, and a green potion on a 7-health maximum gives 10.5,
            ' rounded to 10. Skill-point gains are scaled the same way.
            hpGain = CInt(hpGain * 1.5)
            mpGain = CInt(mpGain * 1.5)
        End If
        ' Math.Min caps the total at the maximum, so any gain beyond it is lost. Example: 18 of 20
        ' health plus a Seed's 10 gives 20.
        ChickenHp(theChicken) = Math.Min(ChickenHpMax(theChicken), ChickenHp(theChicken) + hpGain)
        ChickenMp(theChicken) = Math.Min(ChickenMpMax(theChicken), ChickenMp(theChicken) + mpGain)
        ' The item is spent even when the chicken was already full.
        Items(theItem) -= 1
        Return True
    End Function

End Module

''' <summary>
''' A save/load screen for ten numbered game slots, whose mode is set by the shared DOSAVE flag
''' before it opens. On load it reads save.ini to label each slot, and a click on a slot label
''' stores the slot number in SAVENUMBER and passes control to DOSLOT, which confirms and calls
''' SAVE_GAME or LOAD_GAME. Saving writes the game's shared state line by line to a plain ".bak"
''' file, encrypts it into "Game.sv" plus the slot number, deletes the plain copy and rewrites
''' save.ini. Loading reverses this with Security.Decrypt and must read exactly the same line order.
''' The shared FILENAME is reset by each GETPATH call, so every file path is rebuilt from GETPATH
''' before it is used.
''' </summary>
Public Class frmGame
    'DO A SAVE / LOAD CHECK
    Private SaveINI(0 To 9) As String
    ''' <summary>
    ''' The slot picked by the user, from 1 to 10. The file suffix uses it as is, while SaveINI is
    ''' indexed by SAVENUMBER - 1, so slot 3 is "Game.sv3" and SaveINI(2).
    ''' </summary>
    Private SAVENUMBER As Byte

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub lblReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReturn.Click
        PlayClickSound()
        ' Disposing closes the screen without saving or loading, and it also raises Disposed,
        ' which frees the background bitmap hooked up in frmGame_Load.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Takes the base class's creation parameters and ORs one more bit into the extended window
    ''' style, so every flag the base already set is kept.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or 33554432
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Paint styles are set before anything is drawn. The title follows DOSAVE, and the ten slot
    ''' labels are filled from save.ini, whose first line is a header and whose next ten lines are
    ''' the slot names.
    ''' </summary>
    Private Sub frmGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()
        If DOSAVE Then
            Label7.Text = "Save Game"
        Else
            Label7.Text = "Load Game"
        End If
        ' The relative file name resolves against the process's current directory, so the image
        ' must sit there.
        Panel1.BackgroundImage = New System.Drawing.Bitmap("background.jpg")
        ' AddressOf binds to the bitmap instance assigned just above, so that bitmap is disposed
        ' together with the form.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose
        'DO A SAVE / LOAD CHECK
        On Error GoTo WorstHappen
        ' GETPATH resets the shared FILENAME to the base folder, and the config file name is
        ' appended to it.
        GETPATH()
        FILENAME = FILENAME & "Configuration\save.ini"
        Dim x As Byte
        Dim STxtOnLine As String
        Dim sr As System.IO.StreamReader = New System.IO.StreamReader(FILENAME)
        ' The first line is the "[SAVE DATA]" header that SAVE_GAME writes, and it is read only to
        ' skip it.
        STxtOnLine = sr.ReadLine
        ' If the file has fewer than eleven lines, ReadLine returns Nothing, so the affected
        ' labels show just "Save N = ".
        For x = 0 To 9
            SaveINI(x) = sr.ReadLine
        Next x
        sr.Close()
        'LOAD THE NAME OF EACH SAVE
        lbl1.Text = "Save 1 = " & SaveINI(0)
        lbl2.Text = "Save 2 = " & SaveINI(1)
        lbl3.Text = "Save 3 = " & SaveINI(2)
        lbl4.Text = "Save 4 = " & SaveINI(3)
        lbl5.Text = "Save 5 = " & SaveINI(4)
        lbl6.Text = "Save 6 = " & SaveINI(5)
        lbl7.Text = "Save 7 = " & SaveINI(6)
        lbl8.Text = "Save 8 = " & SaveINI(7)
        lbl9.Text = "Save 9 = " & SaveINI(8)
        lbl10.Text = "Save 10 = " & SaveINI(9)
        Exit Sub
' Any failure here, including a missing save.ini, leaves the slot labels with whatever text they
' had, and the form stays open.
WorstHappen:
        MsgBox("An error has occured loading the save.ini file in function frmGame_Load!  The exact error was:  " & Err.Description, MsgBoxStyle.Critical, "An error has occured!")
    End Sub
    ''' <summary>
    ''' Asks for confirmation before acting on the slot in SAVENUMBER. With OkCancel, closing the
    ''' box also returns Cancel, so nothing happens.
    ''' </summary>
    Private Sub DOSLOT()
        If DOSAVE Then
            Dim choice As Integer = MsgBox("Overwrite this saved game?", MsgBoxStyle.OkCancel)
            If choice = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            SAVE_GAME()
        Else
            Dim choice2 As Integer = MsgBox("Load this game?", MsgBoxStyle.OkCancel)
            If choice2 = MsgBoxResult.Cancel Then Exit Sub
            LOAD_GAME()
        End If
    End Sub
    ''' <summary>
    ''' Restores every saved global from the chosen slot and then either returns to the map or, in
    ''' the lobby case, opens frmChickenStatus. The read order must match SAVE_GAME field for field,
    ''' or values land in the wrong globals or a conversion fails.
    ''' </summary>
    Private Sub LOAD_GAME()
        Me.Cursor = Cursors.WaitCursor
        ' The form is refreshed so the wait cursor shows before the long read, which runs on the
        ' UI thread.
        Me.Refresh()
        On Error GoTo WorstHappen
        ' Globals are cleared before reading. If a read or conversion fails, the handler runs with
        ' only the fields read so far filled in. The multiplayer lobby's pick (USEDABILITY 5) and
        ' its role (WHOAMI) outlive the clearing.
        Dim pickChicken As Boolean = (USEDABILITY = 5), keepWho As Byte = WHOAMI
        CLEARMEMORY()
        If pickChicken Then WHOAMI = keepWho
        GETPATH()
        FILENAME = FILENAME & "Save\Game.sv" & SAVENUMBER.ToString
        ' The slot file is decrypted into a plain ".bak" beside it, and that copy is what the
        ' reader parses.
        Security.Decrypt(FILENAME, FILENAME & ".bak")
        Dim dummyLine As String
        Dim x As Byte
        Dim sr As System.IO.StreamReader = New System.IO.StreamReader(FILENAME & ".bak")
        ' The header block is 15 values followed by seven filler lines, 22 lines in all, then six
        ' lines of trainer abilities and medals.
        HERONAME = sr.ReadLine
        HEROID = CByte(sr.ReadLine)
        HeroX = CInt(sr.ReadLine)
        HeroY = CInt(sr.ReadLine)
        moveDirection = CByte(sr.ReadLine)
        TALK = CByte(sr.ReadLine)
        MapLayer = CByte(sr.ReadLine)
        CASH = CInt(sr.ReadLine)
        WINS = CInt(sr.ReadLine)
        LOSSES = CInt(sr.ReadLine)
        RANK = CByte(sr.ReadLine)
        SONG = CByte(sr.ReadLine)
        OLDSONG = CByte(sr.ReadLine)
        AREA = CByte(sr.ReadLine)
        FORFIETS = CInt(sr.ReadLine)
        dummyLine = sr.ReadLine
        dummyLine = sr.ReadLine
        dummyLine = sr.ReadLine
        dummyLine = sr.ReadLine
        dummyLine = sr.ReadLine
        dummyLine = sr.ReadLine
        dummyLine = sr.ReadLine
        For x = 0 To 2
            TrainerAbilities(x) = sr.ReadLine
            Medals(x) = CByte(sr.ReadLine)
        Next x
        ' Each of the 12 chickens takes 22 lines, and slots 0 through 7 add one Items line, giving
        ' 8 × 23 + 4 × 22 = 272 lines.
        For x = 0 To 11
            ChickenPower(x) = CByte(sr.ReadLine)
            ChickenDefense(x) = CByte(sr.ReadLine)
            ChickenSpeed(x) = CByte(sr.ReadLine)
            ChickenHp(x) = CInt(sr.ReadLine)
            ChickenHpMax(x) = CInt(sr.ReadLine)
            ChickenMp(x) = CInt(sr.ReadLine)
            ChickenMpMax(x) = CInt(sr.ReadLine)
            ChickenName(x) = sr.ReadLine
            ChickenWeapon(x) = CByte(sr.ReadLine)
            ChickenArmor(x) = CByte(sr.ReadLine)
            ChickenHelmet(x) = CByte(sr.ReadLine)
            chickenWins(x) = CInt(sr.ReadLine)
            chickenLosses(x) = CInt(sr.ReadLine)
            chickenForfeits(x) = CInt(sr.ReadLine)
            ChickenSpecial4(x) = sr.ReadLine
            ChickenSpecial5(x) = sr.ReadLine
            ChickenSpecial6(x) = sr.ReadLine
            ChickenExperience(x) = CInt(sr.ReadLine)
            ChickenType(x) = CByte(sr.ReadLine)
            ChickenRank(x) = CByte(sr.ReadLine)
            ChickenExperienceNext(x) = CInt(sr.ReadLine)
            SelectArea(x) = CByte(sr.ReadLine)
            If x < 8 Then
                Items(x) = CByte(sr.ReadLine)
            End If
        Next x
        'GET THE MAP FIRST
        LoadMap(0)
        'THEN FILL IT IN WITH SAVED INFO
        Dim step1, step2, step3 As Integer
        ' LoadMap must run first because only index 1 of the last map dimension is saved. This
        ' loop overwrites that layer for 400 × 300 × 4 = 480,000 lines, and the rest of the map
        ' stays as LoadMap built it.
        For step1 = 0 To 399
            For step2 = 0 To 299
                For step3 = 0 To 3
                    mapTiles(step1, step2, step3, 1) = CByte(sr.ReadLine)
                Next step3
            Next step2
        Next step1
        sr.Close()
        ' LoadMap has pointed FILENAME at map.data, so the slot's path is built again.
        GETPATH()
        FILENAME = FILENAME & "Save\Game.sv" & SAVENUMBER.ToString
        ' The decrypted plain copy is removed once fully read, which leaves only the encrypted
        ' slot file on disk.
        System.IO.File.Delete(FILENAME & ".bak")
        'CONVERT THE SPECIAL ABILITIES
        Dim max As Integer
        ' Only indices 0 through getChickenCount() - 1 are converted. With a count of 0, max is -1
        ' and the loop body never runs.
        max = getChickenCount() - 1
        For step1 = 0 To max
            If getChickenCount() = 0 Then Exit For
            'CONVERT SPECIAL ABILITY #4
            Select Case ChickenSpecial4(step1)
                ' Each stored abbreviation maps to a (group, index) pair whose description is put
                ' into ChickenSpecial1. An abbreviation that matches no case leaves
                ' ChickenSpecial1 for that chicken as it is.
                Case "Jump"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(0, 1)
                Case "Dodge"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(0, 2)
                Case "Cnter"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(0, 3)
                Case "SBall"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(1, 1)
                Case "Freez"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(1, 2)
                Case "Glacr"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(1, 3)
                Case "Focus"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(2, 1)
                Case "Flood"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(2, 2)
                Case "Regen"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(2, 3)
                Case "Bury"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(3, 1)
                Case "Drain"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(3, 2)
                Case "Wind"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(3, 3)
                Case "Hide"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(4, 1)
                Case "Sneak"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(4, 2)
                Case "Mirror"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(4, 3)
                Case "FBall"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(5, 1)
                Case "Frnzy"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(5, 2)
                Case "Flare"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(5, 3)
                ' "Randm" is the one abbreviation whose index depends on the ability slot: it is 1
                ' here, 2 for ability #5 and 3 for ability #6. Every other abbreviation maps the
                ' same way in all three slots.
                Case "Randm"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(6, 1)
                Case "Might"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(7, 1)
                Case "Protc"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(7, 2)
                Case "Haste"
                    ChickenSpecial1(step1) = GetChickenAbilityDescription(7, 3)
            End Select
            'CONVERT SPECIAL ABILITY #5
            Select Case ChickenSpecial5(step1)
                Case "Jump"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(0, 1)
                Case "Dodge"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(0, 2)
                Case "Cnter"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(0, 3)
                Case "SBall"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(1, 1)
                Case "Freez"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(1, 2)
                Case "Glacr"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(1, 3)
                Case "Focus"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(2, 1)
                Case "Flood"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(2, 2)
                Case "Regen"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(2, 3)
                Case "Bury"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(3, 1)
                Case "Drain"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(3, 2)
                Case "Wind"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(3, 3)
                Case "Hide"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(4, 1)
                Case "Sneak"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(4, 2)
                Case "Mirror"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(4, 3)
                Case "FBall"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(5, 1)
                Case "Frnzy"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(5, 2)
                Case "Flare"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(5, 3)
                Case "Randm"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(6, 2)
                Case "Might"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(7, 1)
                Case "Protc"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(7, 2)
                Case "Haste"
                    ChickenSpecial2(step1) = GetChickenAbilityDescription(7, 3)
            End Select
            'CONVERT SPECIAL ABILITY #6
            Select Case ChickenSpecial6(step1)
                Case "Jump"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(0, 1)
                Case "Dodge"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(0, 2)
                Case "Cnter"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(0, 3)
                Case "SBall"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(1, 1)
                Case "Freez"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(1, 2)
                Case "Glacr"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(1, 3)
                Case "Focus"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(2, 1)
                Case "Flood"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(2, 2)
                Case "Regen"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(2, 3)
                Case "Bury"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(3, 1)
                Case "Drain"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(3, 2)
                Case "Wind"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(3, 3)
                Case "Hide"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(4, 1)
                Case "Sneak"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(4, 2)
                Case "Mirror"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(4, 3)
                Case "FBall"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(5, 1)
                Case "Frnzy"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(5, 2)
                Case "Flare"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(5, 3)
                Case "Randm"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(6, 3)
                Case "Might"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(7, 1)
                Case "Protc"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(7, 2)
                Case "Haste"
                    ChickenSpecial3(step1) = GetChickenAbilityDescription(7, 3)
            End Select
        Next step1
        'SEE IF WE SHOULD GO TO THE 'SHOP A CHICKEN' FORM
        If pickChicken Then
            'DONT OFFER PREMIUM SERVICES IF YOU DONT HAVE ANY CHICKENS
            If getChickenCount() = 0 Then
                ' Returning here skips Me.Dispose, so the save screen stays open for another slot
                ' to be picked.
                MsgBox("There are no chickens on this saved game!")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            'OFFER PREMIUM SHOP A CHICKEN SERVICES
            Dim chickenStatus As New frmChickenStatus
            CHICKENSELECTED = 0 'BASE IT ON THEIR CURRENTLY HAVING CHICKEN 1 SELECTED
            ' Shown modally, so the globals set after it run only once the chicken status screen
            ' has closed.
            chickenStatus.ShowDialog()
            chickenStatus.Dispose()
            'SET THIS UP TO LOAD THE MAP ONCE WE RETURN FROM HERE
            DOSAVE = True
        Else
            'SET THIS UP TO LOAD THE MAP ONCE WE RETURN FROM HERE
            whatFormDoILoad = "Map"
            DOSAVE = True
            'START THE BACKGROUND MUSIC
            doMusic(SONG)
        End If
        Me.Cursor = Cursors.Default
        ' Disposing closes this screen, which hands control back to the form that opened it.
        Me.Dispose()
        Exit Sub
WorstHappen:
        ' The reader is closed and the plain copy of the slot deleted, as after a whole read.
        If sr IsNot Nothing Then sr.Close()
        ' FILENAME may point at another file by now, so the slot's ".bak" path is rebuilt from
        ' GETPATH before it is deleted.
        GETPATH()
        System.IO.File.Delete(FILENAME & "Save\Game.sv" & SAVENUMBER.ToString & ".bak")
        MsgBox("An error has occured saving the game in function LOAD_GAME in frmGame!  The exact error was:  " & Err.Description, MsgBoxStyle.Critical, "An error has occured!")
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Writes the game state in the same fixed order that LOAD_GAME reads: a 22-line header,
    ''' trainer data, chickens and one map layer. It then encrypts the result and records the slot's
    ''' name and time in save.ini.
    ''' </summary>
    Private Sub SAVE_GAME()
        Me.Cursor = Cursors.WaitCursor
        GETPATH()
        FILENAME = FILENAME & "Save\Game.sv" & SAVENUMBER.ToString
        Dim x As Byte
        ' CreateText replaces any plain copy left from earlier, and the plain text is encrypted
        ' only after the writer is closed.
        Dim sw As System.IO.StreamWriter = System.IO.File.CreateText(FILENAME & ".bak")
        sw.WriteLine(HERONAME)
        sw.WriteLine(CStr(HEROID))
        sw.WriteLine(CStr(HeroX))
        sw.WriteLine(CStr(HeroY))
        sw.WriteLine(CStr(moveDirection))
        sw.WriteLine(CStr(TALK))
        sw.WriteLine(CStr(MapLayer))
        sw.WriteLine(CStr(CASH))
        sw.WriteLine(CStr(WINS))
        sw.WriteLine(CStr(LOSSES))
        sw.WriteLine(CStr(RANK))
        sw.WriteLine(CStr(SONG))
        sw.WriteLine(CStr(OLDSONG))
        sw.WriteLine(CStr(AREA))
        sw.WriteLine(CStr(FORFIETS))
        ' Seven filler lines keep the layout that LOAD_GAME expects, since it reads and discards
        ' exactly seven lines here.
        sw.WriteLine("DUMMY")
        sw.WriteLine("DUMMY")
        sw.WriteLine("DUMMY")
        sw.WriteLine("DUMMY")
        sw.WriteLine("DUMMY")
        sw.WriteLine("DUMMY")
        sw.WriteLine("DUMMY")
        For x = 0 To 2
            sw.WriteLine(TrainerAbilities(x))
            sw.WriteLine(CStr(Medals(x)))
        Next x
        For x = 0 To 11
            sw.WriteLine(CStr(ChickenPower(x)))
            sw.WriteLine(CStr(ChickenDefense(x)))
            sw.WriteLine(CStr(ChickenSpeed(x)))
            sw.WriteLine(CStr(ChickenHp(x)))
            sw.WriteLine(CStr(ChickenHpMax(x)))
            sw.WriteLine(CStr(ChickenMp(x)))
            sw.WriteLine(CStr(ChickenMpMax(x)))
            sw.WriteLine(ChickenName(x))
            sw.WriteLine(CStr(ChickenWeapon(x)))
            sw.WriteLine(CStr(ChickenArmor(x)))
            sw.WriteLine(CStr(ChickenHelmet(x)))
            sw.WriteLine(CStr(chickenWins(x)))
            sw.WriteLine(CStr(chickenLosses(x)))
            sw.WriteLine(CStr(chickenForfeits(x)))
            sw.WriteLine(ChickenSpecial4(x))
            sw.WriteLine(ChickenSpecial5(x))
            sw.WriteLine(ChickenSpecial6(x))
            sw.WriteLine(CStr(ChickenExperience(x)))
            sw.WriteLine(CStr(ChickenType(x)))
            sw.WriteLine(CStr(ChickenRank(x)))
            sw.WriteLine(CStr(ChickenExperienceNext(x)))
            sw.WriteLine(CStr(SelectArea(x)))
            If x < 8 Then
                sw.WriteLine(CStr(Items(x)))
            End If
        Next x
        'SAVE THE MAP
        Dim step1, step2, step3 As Integer
        ' The loop nesting, with step1 outermost and step3 innermost, must match LOAD_GAME,
        ' because the file holds bare values with no coordinates.
        For step1 = 0 To 399
            For step2 = 0 To 299
                For step3 = 0 To 3
                    sw.WriteLine(CStr(mapTiles(step1, step2, step3, 1)))
                Next step3
            Next step2
        Next step1
        sw.Close()
        ' The encrypted output overwrites the slot file itself, and the plain ".bak" is then
        ' deleted.
        Security.Encrypt(FILENAME & ".bak", FILENAME)
        System.IO.File.Delete(FILENAME & ".bak")
        'UPDATE THE SAVE.INI FILE 
        Dim currentTime As Date = Date.Now
        Dim hourString As String
        ' Midnight is shown as 24 rather than 0, and other hours are not padded. For example, hour
        ' 0 and minute 5 give "24:05", and hour 9 and minute 30 give "9:30".
        If currentTime.Hour = 0 Then
            hourString = "24"
        Else
            hourString = currentTime.Hour.ToString
        End If
        Dim minuteString As String
        ' Minutes 0 to 9 get a leading zero, so 7 becomes "07". Month and day stay unpadded in the
        ' label built below.
        Select Case currentTime.Minute
            Case 0
                minuteString = "00"
            Case 1
                minuteString = "01"
            Case 2
                minuteString = "02"
            Case 3
                minuteString = "03"
            Case 4
                minuteString = "04"
            Case 5
                minuteString = "05"
            Case 6
                minuteString = "06"
            Case 7
                minuteString = "07"
            Case 8
                minuteString = "08"
            Case 9
                minuteString = "09"
            Case Else
                minuteString = currentTime.Minute.ToString
        End Select
        'SAVE INI IS AN ARRAY !!!  NO PROBLEM !!!
        SaveINI(SAVENUMBER - 1) = HERONAME & " - " & CStr(currentTime.Month) & "/" & CStr(currentTime.Day) & "/" & CStr(currentTime.Year) & " at " & hourString & ":" & minuteString
        'REWRITE THE SAVE.INI FILE
        GETPATH()
        FILENAME = FILENAME & "Configuration\save.ini"
        ' save.ini is rewritten whole: the header line that frmGame_Load skips, then all ten
        ' SaveINI entries, including the unchanged ones that were read at load time.
        sw = System.IO.File.CreateText(FILENAME)
        sw.WriteLine("[SAVE DATA]")
        For x = 0 To 9
            sw.WriteLine(SaveINI(x))
        Next x
        sw.Close()
        Me.Cursor = Cursors.Default
        ' Disposing closes the screen once the slot and save.ini have been written.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' One handler serves all ten slot labels and tells them apart only by the digits at the end of
    ''' the label's name.
    ''' </summary>
    Private Sub MyButtonEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl1.Click, lbl2.Click, lbl3.Click, lbl4.Click, lbl5.Click, lbl6.Click, lbl7.Click, lbl8.Click, lbl9.Click, lbl10.Click
        PlayClickSound()
        Dim Btn As Label = CType(sender, Label)
        ' Mid takes characters from position 4 of the name, so "lbl7" gives "7" and "lbl10" gives
        ' "10". The text length only needs to cover those one or two digits.
        SAVENUMBER = CByte(Mid(Btn.Name, 4, Btn.Text.Length))
        DOSLOT()
    End Sub
    ''' <summary>
    ''' The click sound plays for every key press, but only the key equal to KeyCANCEL closes the
    ''' screen.
    ''' </summary>
    Private Sub frmGame_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        PlayClickSound()
        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then
            Me.Dispose()
        End If

    End Sub
End Class

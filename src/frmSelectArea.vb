''' <summary>
''' Shows a travel screen with twelve areas, numbered 0 to 11, and moves the hero to the chosen one.
''' On load the form reveals the picture and label of each area k from 1 to 11 whose SelectArea(k)
''' flag is 1, and shows area 0's details. Clicking a picture stores its area number in theAreaType,
''' and doCaptions then fills the preview image and the four text labels from that number.
''' lblOk_Click reads the same theAreaType after a confirmation prompt, writes the shared MapLayer,
''' SONG, HeroX, HeroY, AREA and USEDABILITY values, and disposes the form. The close label and the
''' KeyCANCEL key dispose the form without touching any of those values.
''' </summary>
Public Class frmSelectArea

    ''' <summary>
    ''' Index of the area being previewed. Picture clicks write it, and both doCaptions and
    ''' lblOk_Click read it, so the area that travel uses is always the one last shown in the
    ''' preview.
    ''' </summary>
    Private theAreaType As Byte

    Private Sub frmSelectArea_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' UserPaint, AllPaintingInWmPaint and OptimizedDoubleBuffer together give double-buffered
        ' painting to cut flicker over the large background images. UpdateStyles applies the new
        ' flags to the existing window.
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()

        ' Both paths are relative, so they resolve against the process's current working
        ' directory, not the executable's folder.
        Panel1.BackgroundImage = New System.Drawing.Bitmap("statusbackground.jpg")
        Me.BackgroundImage = New System.Drawing.Bitmap("background.jpg")
        ' These delegates bind to the exact bitmap objects assigned just above, so they must come
        ' after those assignments. When the form is disposed, those bitmaps are released. An image
        ' assigned to either BackgroundImage later would not be covered by these handlers.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose
        AddHandler Disposed, AddressOf Me.BackgroundImage.Dispose

        ' Resets the selection so the first doCaptions call previews area 0, the one area that
        ' Load never hides or reveals.
        theAreaType = 0

        Call doCaptions()

        ' Flag k unlocks area k, whose controls are numbered k + 1. For example, SelectArea(3) = 1
        ' reveals lbl4 and pic4, and clicking pic4 sets theAreaType to 3. Any value other than 1
        ' leaves the controls in their designer state.
        If SelectArea(1) = 1 Then
            lbl2.Visible = True
            pic2.Visible = True
        End If
        If SelectArea(2) = 1 Then
            lbl3.Visible = True
            pic3.Visible = True
        End If
        If SelectArea(3) = 1 Then
            lbl4.Visible = True
            pic4.Visible = True
        End If
        If SelectArea(4) = 1 Then
            lbl5.Visible = True
            pic5.Visible = True
        End If
        If SelectArea(5) = 1 Then
            lbl6.Visible = True
            pic6.Visible = True
        End If
        If SelectArea(6) = 1 Then
            lbl7.Visible = True
            pic7.Visible = True
        End If
        If SelectArea(7) = 1 Then
            lbl8.Visible = True
            pic8.Visible = True
        End If
        If SelectArea(8) = 1 Then
            lbl9.Visible = True
            pic9.Visible = True
        End If
        If SelectArea(9) = 1 Then
            lbl10.Visible = True
            pic10.Visible = True
        End If
        If SelectArea(10) = 1 Then
            lbl11.Visible = True
            pic11.Visible = True
        End If
        If SelectArea(11) = 1 Then
            lbl12.Visible = True
            pic12.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' &amp;H2000000 is the Win32 WS_EX_COMPOSITED extended style. It makes Windows paint the form
    ''' and all its child controls bottom to top into one buffer, which stops child pictures and
    ''' labels from flickering over the background.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = (cp.ExStyle Or &H2000000)
            Return cp
        End Get
    End Property
    Private Sub lblOk_Click(sender As System.Object, e As System.EventArgs) Handles lblOk.Click
        Call PlayClickSound()
        ' USEDABILITY is cleared before the prompt. If the player cancels, it stays 0 rather than
        ' keeping its earlier value.
        USEDABILITY = 0

        Dim Result As Integer

        Result = MsgBox("Are you sure you want to travel to this area?", MsgBoxStyle.OkCancel)

        ' Only Cancel aborts. Any other result from the OK/Cancel box goes on to travel.
        If Result = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ' Each case sets the layer, the song, the area and the spawn point for the hero on that
        ' map. The song is always assigned before doMusic is called with it. Any value outside 0 to
        ' 11 matches no case, so nothing is moved, but USEDABILITY still becomes 1.
        Select Case theAreaType
            Case 0
                MapLayer = 1
                SONG = 20
                Call doMusic(SONG)
                HeroX = 395
                HeroY = 297
                AREA = 0
            Case 1
                MapLayer = 1
                SONG = 20
                Call doMusic(SONG)
                HeroX = 10
                HeroY = 172
                AREA = 1
            Case 2
                MapLayer = 1
                SONG = 20
                Call doMusic(SONG)
                HeroX = 385
                HeroY = 154
                AREA = 2
            Case 3
                MapLayer = 1
                SONG = 20
                Call doMusic(SONG)
                HeroX = 301
                HeroY = 258
                AREA = 3
            Case 4
                MapLayer = 1
                SONG = 20
                Call doMusic(SONG)
                HeroX = 229
                HeroY = 69
                AREA = 4
            Case 5
                MapLayer = 1
                SONG = 20
                Call doMusic(SONG)
                HeroX = 327
                HeroY = 72
                AREA = 5
            Case 6
                MapLayer = 1
                SONG = 20
                Call doMusic(SONG)
                HeroX = 125
                HeroY = 258
                AREA = 6
            ' Area 7 differs from area 8 only in MapLayer, 3 here against 1 there. Both areas
            ' spawn the hero at (206, 200).
            Case 7
                MapLayer = 3
                SONG = 20
                Call doMusic(SONG)
                HeroX = 206
                HeroY = 200
                AREA = 7
            Case 8
                MapLayer = 1
                SONG = 20
                Call doMusic(SONG)
                HeroX = 206
                HeroY = 200
                AREA = 8
            Case 9
                MapLayer = 1
                SONG = 20
                Call doMusic(SONG)
                HeroX = 114
                HeroY = 75
                AREA = 9
            Case 10
                ' Area 10 shares MapLayer 3 with area 7. Every other area except 11 uses layer 1.
                MapLayer = 3
                SONG = 20
                Call doMusic(SONG)
                HeroX = 352
                HeroY = 258
                AREA = 10
            Case 11
                ' Area 11 is the only destination that sets MapLayer to 0.
                MapLayer = 0
                SONG = 20
                Call doMusic(SONG)
                HeroX = 230
                HeroY = 118
                AREA = 11
        End Select

        ' Set to 1 whenever the player confirms, including when theAreaType matched no case above.
        USEDABILITY = 1

        ' Disposing closes the form. The values written above remain in the shared variables for
        ' whatever code runs next.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Maps theAreaType to the preview. Area n takes its image from pic(n + 1), so the large
    ''' preview always matches the small picture that was clicked. The four labels get that area's
    ''' population, chicken types, difficulty and description. A value outside 0 to 11 matches no
    ''' case and leaves the previous preview in place.
    ''' </summary>
    Private Sub doCaptions()
        Select Case theAreaType
            Case 0
                Me.picArea.Image = Me.pic1.Image
                Me.lblPopulation.Text = "Population:  60"
                Me.lblType.Text = "Chicken Types:  None"
                Me.lblDifficulty.Text = "Difficulty:  Very Easy"
                Me.lblText.Text = "The Crossroads Tournament is your starting point.  There are no chickens to find here but its the place to begin your journey throughout the world.  Practice, get familiar with the tournament, and move on when you feel ready."
            Case 1
                Me.picArea.Image = Me.pic2.Image
                Me.lblPopulation.Text = "Population:  140"
                Me.lblType.Text = "Chicken Types:  Desert, Dark"
                Me.lblDifficulty.Text = "Difficulty:  Easy"
                Me.lblText.Text = "Everybody needs to start somewhere and the Desert Tournament is the place for trainers who are serious about starting their career.  The opponents a little tougher but practice and you can beat anybody!"
            Case 2
                Me.picArea.Image = Me.pic3.Image
                Me.lblPopulation.Text = "Population:  30"
                Me.lblType.Text = "Chicken Types:  Aqua"
                Me.lblDifficulty.Text = "Difficulty:  Below Average"
                Me.lblText.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
            Case 3
                Me.picArea.Image = Me.pic4.Image
                Me.lblPopulation.Text = "Population:  120"
                ' The type list ends in a trailing comma and space, so the label shows "Sky, "
                ' exactly as written.
                Me.lblType.Text = "Chicken Types:  Sky, "
                Me.lblDifficulty.Text = "Difficulty:  Average"
                Me.lblText.Text = "The Plains Tournament is where it all begins.  The beginners have been separated and the true fighters have begun their journey.  Can you prove worthy or will you be destroyed by the talents of the other opponents."
            Case 4
                Me.picArea.Image = Me.pic5.Image
                Me.lblPopulation.Text = "Population:  30"
                Me.lblType.Text = "Chicken Types:  Arctic"
                Me.lblDifficulty.Text = "Difficulty:  Average"
                Me.lblText.Text = "Deep in the arctic fields lies home to a group of chicken fighters who call themselves the Nomads.  The Arctic tournament is a starting point for serious fighters with average difficulty, many careers are ended here. "
            ' Areas 5 through 9 repeat area 2's population, type and description text. They differ
            ' from it only in image and difficulty: Medium for 5 to 8 and Hard for 9, against
            ' Below Average for area 2.
            Case 5
                Me.picArea.Image = Me.pic6.Image
                Me.lblPopulation.Text = "Population:  30"
                Me.lblType.Text = "Chicken Types:  Aqua"
                Me.lblDifficulty.Text = "Difficulty:  Medium"
                Me.lblText.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
            Case 6
                Me.picArea.Image = Me.pic7.Image
                Me.lblPopulation.Text = "Population:  30"
                Me.lblType.Text = "Chicken Types:  Aqua"
                Me.lblDifficulty.Text = "Difficulty:  Medium"
                Me.lblText.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
            Case 7
                Me.picArea.Image = Me.pic8.Image
                Me.lblPopulation.Text = "Population:  30"
                Me.lblType.Text = "Chicken Types:  Aqua"
                Me.lblDifficulty.Text = "Difficulty:  Medium"
                Me.lblText.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
            Case 8
                Me.picArea.Image = Me.pic9.Image
                Me.lblPopulation.Text = "Population:  30"
                Me.lblType.Text = "Chicken Types:  Aqua"
                Me.lblDifficulty.Text = "Difficulty:  Medium"
                Me.lblText.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
            Case 9
                Me.picArea.Image = Me.pic10.Image
                Me.lblPopulation.Text = "Population:  30"
                Me.lblType.Text = "Chicken Types:  Aqua"
                Me.lblDifficulty.Text = "Difficulty:  Hard"
                Me.lblText.Text = "For many trainers the River Tournament is only the beginning.  These are where the true trainers begin to show their talent and only they will be able to stand the challenge."
            Case 10
                Me.picArea.Image = Me.pic11.Image
                Me.lblPopulation.Text = "Population:  48"
                Me.lblType.Text = "Chicken Types:  Demon"
                Me.lblDifficulty.Text = "Difficulty:  Very Hard"
                Me.lblText.Text = "Only the toughest fighters enter this tournament, let alone even reach it.  Most of those who enter are defeated, but those who can succeed earn their respect to enter the final tournament."
            Case 11
                Me.picArea.Image = Me.pic12.Image
                Me.lblPopulation.Text = "Population:  300"
                Me.lblType.Text = "Chicken Types:  None"
                Me.lblDifficulty.Text = "Difficulty:  Extremely Hard"
                Me.lblText.Text = "The final tournament.  This is where your hard earned work may or may not pay off.  The most experienced fighters gather here.  Will your talent earn you blood or rubies?"
        End Select
    End Sub

    ''' <summary>
    ''' Selects area 0. Unlike the other picture handlers, this one plays no click sound before
    ''' updating the preview.
    ''' </summary>
    Private Sub pic1_Click(sender As System.Object, e As System.EventArgs) Handles pic1.Click
        theAreaType = 0
        Call doCaptions()
    End Sub

    ''' <summary>
    ''' Leaves without travelling, so MapLayer, AREA, the hero position and USEDABILITY keep
    ''' whatever values they had before the form opened.
    ''' </summary>
    Private Sub lblClose_Click(sender As System.Object, e As System.EventArgs) Handles lblClose.Click
        Call PlayClickSound()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The click sound plays on every key press. Only a key whose numeric Keys value equals
    ''' KeyCANCEL closes the form, and closing this way, like lblClose, changes no travel values.
    ''' </summary>
    Private Sub frmSelectArea_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Call PlayClickSound()

        If Convert.ToInt32(e.KeyCode) = KeyCANCEL Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Each picture handler sets theAreaType to its picture number minus one, here pic2 to area 1,
    ''' and then refreshes the preview. The handlers below appear in no numeric order, so find each
    ''' one by its Handles clause.
    ''' </summary>
    Private Sub pic2_Click(sender As System.Object, e As System.EventArgs) Handles pic2.Click
        theAreaType = 1
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    Private Sub pic3_Click(sender As System.Object, e As System.EventArgs) Handles pic3.Click
        theAreaType = 2
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    Private Sub pic5_Click(sender As System.Object, e As System.EventArgs) Handles pic5.Click
        theAreaType = 4
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    Private Sub pic7_Click(sender As System.Object, e As System.EventArgs) Handles pic7.Click
        theAreaType = 6
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    Private Sub pic9_Click(sender As System.Object, e As System.EventArgs) Handles pic9.Click
        theAreaType = 8
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    Private Sub pic10_Click(sender As System.Object, e As System.EventArgs) Handles pic10.Click
        theAreaType = 9
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    Private Sub pic11_Click(sender As System.Object, e As System.EventArgs) Handles pic11.Click
        theAreaType = 10
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    ''' <summary>
    ''' pic8 selects area 7. This is the area whose confirmed travel uses MapLayer 3.
    ''' </summary>
    Private Sub pic8_Click(sender As System.Object, e As System.EventArgs) Handles pic8.Click
        theAreaType = 7
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    Private Sub pic4_Click(sender As System.Object, e As System.EventArgs) Handles pic4.Click
        theAreaType = 3
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    ''' <summary>
    ''' pic12 selects area 11, the last case in both doCaptions and lblOk_Click.
    ''' </summary>
    Private Sub pic12_Click(sender As System.Object, e As System.EventArgs) Handles pic12.Click
        theAreaType = 11
        Call PlayClickSound()
        Call doCaptions()
    End Sub

    Private Sub pic6_Click(sender As System.Object, e As System.EventArgs) Handles pic6.Click
        theAreaType = 5
        Call PlayClickSound()
        Call doCaptions()
    End Sub
End Class

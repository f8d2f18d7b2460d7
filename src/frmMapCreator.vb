''' <summary>
''' Runs a tile map editor for a world of 400 by 300 cells on four layers, stored in the shared
''' mapTiles array, where the last index 0 holds a tile image number and index 1 holds a chest code.
''' The editor shows one page of 20 by 15 cells at a time, and PageX and PageY select that page. The
''' mouse handlers convert pixels to the shared MapX and MapY cell, write into mapTiles, and then
''' repaint through DrawTile, drawChest or DrawMap. Map_Paint rebuilds the same page from the data
''' whenever the control is invalidated. The tile picker arrows and the timer move NumTile around a
''' circular list of images, and redoTilePosition refreshes the preview boxes after each move.
''' </summary>
Public Class frmMapCreator

    ''' <summary>
    ''' Highest valid index in the tile image list, which is one less than the image count, so
    ''' NumTile always stays within 0 to maxTiles.
    ''' </summary>
    Private maxTiles As Byte
    ''' <summary>
    ''' Horizontal page index, kept in 0 to 19 by the paging handlers; 20 pages of 20 columns cover
    ''' world columns 0 to 399.
    ''' </summary>
    Private PageX As Integer
    ''' <summary>
    ''' Vertical page index, kept in 0 to 19; 20 pages of 15 rows cover world rows 0 to 299.
    ''' </summary>
    Private PageY As Integer
    Private NumTile As Byte
    ''' <summary>
    ''' Holds 0 when idle, 1 while the right arrow is held and 2 while the left arrow is held;
    ''' tmrTileHoovers_Tick reads it to choose the step direction.
    ''' </summary>
    Private tileMouseHoover As Byte
    ''' <summary>
    ''' One page of tile numbers saved by picCut_Click and written back by picPaste_Click; it holds
    ''' no chest codes.
    ''' </summary>
    Private mapCopy(19, 14) As Byte

    Private Sub frmMapCreator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initializes some variables
        maxTiles = GraphicsForm.ImageTiles.Images.Count - 1

        'Initializes the controls
        Call redoTilePosition()
        Call DrawMap()

        cboRightClick.Text = "Select"
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image
        ' Index 0 makes a right click start in pick mode, which copies the tile under the cursor
        ' into NumTile.
        cboRightClick.SelectedIndex = 0
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' WS_EX_COMPOSITED paints the form and its child controls double-buffered, which
            ' reduces flicker when a whole page of tiles is redrawn.
            cp.ExStyle = cp.ExStyle Or 33554432 ' Turn on WS_EX_COMPOSITED
            Return cp
        End Get
    End Property

    Private Sub DrawTile()
        ' Converts the on-page cell to a world cell. For example, MapX 3 on PageX 2 reads world
        ' column 43.
        Dim targetTile As Integer = mapTiles(MapX + PageX * 20, MapY + PageY * 15, MapLayer, 0)
        ' Drawing through CreateGraphics is not kept, so a later invalidation erases it until
        ' Map_Paint redraws the page from mapTiles.
        Dim cellGraphics As Graphics = Map.CreateGraphics
        cellGraphics.DrawImage(GraphicsForm.ImageTiles.Images.Item(targetTile), MapX * 36, MapY * 36, 36, 36)
        cellGraphics.Dispose()

    End Sub

    Private Sub redoTilePosition()
        currentTileImage.Image = GraphicsForm.ImageTiles.Images.Item(NumTile)

        ' Neighbours wrap around the ends of the list, so the edge cases come before Case Else,
        ' which would otherwise index below 0 or above maxTiles. Select Case uses the first
        ' matching case, so 0 and 1 win over the maxTiles cases when the list is very short. For
        ' example, with maxTiles 89 and NumTile 1, the previews show 2 and 3 forward, and 0 and 89
        ' back.
        Select Case NumTile
            Case 0
                picNext1.Image = GraphicsForm.ImageTiles.Images.Item(1)
                picNext2.Image = GraphicsForm.ImageTiles.Images.Item(2)

                picPrevious1.Image = GraphicsForm.ImageTiles.Images.Item(maxTiles)
                picPrevious2.Image = GraphicsForm.ImageTiles.Images.Item(maxTiles - 1)
            Case 1
                picNext1.Image = GraphicsForm.ImageTiles.Images.Item(2)
                picNext2.Image = GraphicsForm.ImageTiles.Images.Item(3)

                picPrevious1.Image = GraphicsForm.ImageTiles.Images.Item(0)
                picPrevious2.Image = GraphicsForm.ImageTiles.Images.Item(maxTiles)
            Case maxTiles
                picNext1.Image = GraphicsForm.ImageTiles.Images.Item(0)
                picNext2.Image = GraphicsForm.ImageTiles.Images.Item(1)

                picPrevious1.Image = GraphicsForm.ImageTiles.Images.Item(maxTiles - 1)
                picPrevious2.Image = GraphicsForm.ImageTiles.Images.Item(maxTiles - 2)
            Case Convert.ToByte(maxTiles - 1)
                picNext1.Image = GraphicsForm.ImageTiles.Images.Item(maxTiles)
                picNext2.Image = GraphicsForm.ImageTiles.Images.Item(0)

                picPrevious1.Image = GraphicsForm.ImageTiles.Images.Item(maxTiles - 2)
                picPrevious2.Image = GraphicsForm.ImageTiles.Images.Item(maxTiles - 3)
            Case Else
                picNext1.Image = GraphicsForm.ImageTiles.Images.Item(NumTile + 1)
                picNext2.Image = GraphicsForm.ImageTiles.Images.Item(NumTile + 2)

                picPrevious1.Image = GraphicsForm.ImageTiles.Images.Item(NumTile - 1)
                picPrevious2.Image = GraphicsForm.ImageTiles.Images.Item(NumTile - 2)
        End Select
    End Sub
    ''' <summary>
    ''' Walks every cell of the 20 by 15 page and moves MapX/MapY as it goes, then puts them back on
    ''' the hovered cell, so a click without a MouseMove still edits that cell.
    ''' </summary>
    Private Sub DrawMap()
        Dim x As Integer
        Dim y As Integer
        Dim hoveredX As Byte = MapX
        Dim hoveredY As Byte = MapY

        For x = 0 To 19
            For y = 0 To 14
                MapX = x
                MapY = y
                ' Each cell draws its tile first and then its chest overlay, so a chest appears on
                ' top of the ground image.
                Call DrawTile()
                Call drawChest()
            Next
        Next
        MapX = hoveredX
        MapY = hoveredY
        ' Pixel 0 is the left edge of the page, and these labels show both the cell on the page
        ' and the matching world cell.
        lblCoordinates.Text = "Current (x/y):  " & MapX & "/19  --- " & MapY & "/14"
        lblCurrent.Text = "World (x/y):  " & MapX + (PageX * 20) & "/399  ---  " & MapY + (PageY * 15) & "/299"
    End Sub

    Private Sub drawChest()
        If mapTiles(MapX + PageX * 20, MapY + PageY * 15, MapLayer, 1) <> 0 Then
            Dim chestImage As Bitmap
            ' Image 81 of the tile list serves as the chest overlay. Copying it into a new Bitmap
            ' lets MakeTransparent change the copy and leave the shared image list untouched.
            chestImage = New Bitmap(GraphicsForm.ImageTiles.Images.Item(81))

            ' Black pixels become see-through, so the tile underneath shows around the chest.
            chestImage.MakeTransparent(Color.Black)

            Dim cellGraphics As Graphics = Map.CreateGraphics
            cellGraphics.DrawImage(chestImage, MapX * 36, MapY * 36, 36, 36)
            cellGraphics.Dispose()
            chestImage.Dispose()
        End If
    End Sub

    Private Sub picClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picClose.Click
        'closes the Map Creator and loads the Title Screen
        whatFormDoILoad = "Title"
        Me.Dispose()
    End Sub

    Private Sub picSaveMap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSaveMap.Click


        Dim column As Short
        Dim row As Short
        Dim v As Byte
        Dim x1 As Integer

        ' MsgBox returns a MsgBoxResult, and this Integer is compared against the Cancel value.
        x1 = MsgBox("You are about to overwrite the entire map file with the current map, are you sure you want to save and overwrite the entire map?", MsgBoxStyle.OkCancel)
        If x1 = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        'gets the entire file path and name
        GETPATH()

        'adds the file name to path
        filename = filename & "map.data"

        'create the file
        Dim file1 As System.IO.StreamWriter
        file1 = System.IO.File.CreateText(filename)

        ' Writes one value per line, with the column loop outermost, then the row, then the layer,
        ' then the tile number before the chest code. That gives 400 × 300 × 4 × 2 = 960,000
        ' lines, and anything that reads the file must take them in this same order.
        For column = 0 To 399

            For row = 0 To 299

                For v = 0 To 3
                    file1.WriteLine(mapTiles(column, row, v, 0))
                    file1.WriteLine(mapTiles(column, row, v, 1))
                Next
            Next
        Next
        file1.Close()

        'File written
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds the visible page from mapTiles each time the control is invalidated, which restores
    ''' anything drawn earlier through CreateGraphics. Each chest bitmap is disposed right after it
    ''' is drawn.
    ''' </summary>
    Private Sub Map_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Map.Paint
        Dim x As Integer
        Dim y As Integer
        Dim ImageNumber As Integer
        Dim chestImage As Bitmap

        For x = 0 To 19
            For y = 0 To 14
                ImageNumber = mapTiles(x + (PageX * 20), y + (PageY * 15), MapLayer, 0)
                e.Graphics.DrawImage(GraphicsForm.ImageTiles.Images.Item(ImageNumber), x * 36, y * 36, 36, 36)

                If mapTiles(x + PageX * 20, y + PageY * 15, MapLayer, 1) <> 0 Then
                    chestImage = New Bitmap(GraphicsForm.ImageTiles.Images.Item(81))

                    chestImage.MakeTransparent(Color.Black)

                    e.Graphics.DrawImage(chestImage, x * 36, y * 36, 36, 36)
                    chestImage.Dispose()
                End If
            Next
        Next

    End Sub

    Private Sub Map_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Map.MouseMove
        ' Cells are 36 pixels square. For example, e.X 100 gives Int(2.77) = 2. Pixels left of or
        ' above the control, which a drag can report, fall into the branch that sets 0.
        If e.X < 36 Then
            MapX = 0
        End If
        If e.Y < 36 Then
            MapY = 0
        End If
        If e.X >= 36 Then
            MapX = Int(e.X / 36)
        End If

        ' Clamps positions past the page, at 720 pixels wide or 540 pixels high, to the last cell.
        If MapX > 19 Then
            MapX = 19
        End If
        If MapX < 0 Then
            MapX = 0
        End If

        If e.Y >= 36 Then
            MapY = Int(e.Y / 36)
        End If

        If MapY > 14 Then
            MapY = 14
        End If
        If MapY < 0 Then
            MapY = 0
        End If

        ' Holding the left button while moving paints NumTile into every cell the cursor passes
        ' over.
        If e.Button = MouseButtons.Left Then
            mapTiles(MapX + PageX * 20, MapY + PageY * 15, MapLayer, 0) = NumTile

            Call DrawTile()
        End If
        lblCoordinates.Text = "Current (x/y):  " & MapX & "/19  --- " & MapY & "/14"
        lblCurrent.Text = "World (x/y):  " & MapX + (PageX * 20) & "/399  ---  " & MapY + (PageY * 15) & "/299"

        ' Shows what chest code is stored in the hovered cell. Codes 1 to 12 match the right-click
        ' combo, whose index is one higher than the code it stores.
        Select Case mapTiles(MapX + PageX * 20, MapY + PageY * 15, MapLayer, 1)
            Case 0
                lblChestsType.Text = "No Chest at this Location"
            Case 1
                lblChestsType.Text = "2 to 6 rubies"
            Case 2
                lblChestsType.Text = "10 to 15 rubies"
            Case 3
                lblChestsType.Text = "25 to 40 rubies"
            Case 4
                lblChestsType.Text = "Seed"
            Case 5
                lblChestsType.Text = "Prozac"
            Case 6
                lblChestsType.Text = "Berry"
            Case 7
                lblChestsType.Text = "Blue Potion"
            Case 8
                lblChestsType.Text = "Yellow Potion"
            Case 9
                lblChestsType.Text = "Purple Potion"
            Case 10
                lblChestsType.Text = "Green Potion"
            Case 11
                lblChestsType.Text = "Red Potion"
            Case 12
                lblChestsType.Text = "Empty"

        End Select

    End Sub

    Private Sub Map_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Map.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Writes the chosen tile into the cell that MouseMove last set, so the click edits the
            ' hovered cell.
            mapTiles(MapX + PageX * 20, MapY + PageY * 15, MapLayer, 0) = NumTile

            Call DrawTile()

            'If one of the fountain peices are selected then place the entire fountain down.
            If (NumTile = 37 OrElse NumTile = 38 OrElse NumTile = 40) AndAlso MapY + 2 + PageY * 15 <= 299 Then
                mapTiles(MapX + PageX * 20, MapY + PageY * 15, MapLayer, 0) = 37
                mapTiles(MapX + PageX * 20, MapY + 1 + PageY * 15, MapLayer, 0) = 38
                mapTiles(MapX + PageX * 20, MapY + 2 + PageY * 15, MapLayer, 0) = 40
            End If

            ' A full redraw is needed because the fountain can change cells below the one that
            ' DrawTile painted.
            Call DrawMap()
        End If

        If e.Button = MouseButtons.Right Then

            ' Index 0 picks up the tile under the cursor, index 1 clears the chest, and any higher
            ' index stores SelectedIndex - 1 as the chest code. For example, index 3 stores code
            ' 2, which MouseMove labels "10 to 15 rubies".
            Select Case cboRightClick.SelectedIndex
                Case 0
                    NumTile = mapTiles(MapX + PageX * 20, MapY + PageY * 15, MapLayer, 0)
                    Call redoTilePosition()
                Case 1
                    mapTiles(MapX + PageX * 20, MapY + PageY * 15, MapLayer, 1) = 0
                Case Else
                    mapTiles(MapX + PageX * 20, MapY + PageY * 15, MapLayer, 1) = cboRightClick.SelectedIndex - 1
            End Select

            Call DrawMap()

        End If
    End Sub

    Private Sub picTileArrowRight_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTileArrowRight.MouseDown
        ' The button only arms the timer; each tick then steps the picker until MouseUp turns the
        ' timer off.
        tileMouseHoover = 1
        tmrTileHoovers.Enabled = True
    End Sub

    Private Sub picTileArrowRight_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTileArrowRight.MouseUp
        tileMouseHoover = 0
        tmrTileHoovers.Enabled = False
    End Sub

    Private Sub picViewEntireMap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picViewEntireMap.Click
        Dim x As Short
        Dim Y As Short

        Cursor = Cursors.WaitCursor

        Dim mapGraphics As Graphics = Map.CreateGraphics
        For x = 0 To 399
            For Y = 0 To 299
                ' Each world cell shrinks to 1.8 pixels, so the 400 by 300 world fills 720 by 540
                ' pixels. That is the same area as one page of 20 by 15 cells at 36 pixels each.
                mapGraphics.DrawImage(GraphicsForm.ImageTiles.Images.Item(mapTiles(x, Y, MapLayer, 0)), CSng(x * 1.8), CSng(Y * 1.8), 1.8F, 1.8F)
            Next
        Next
        mapGraphics.Dispose()

        Call getPath()
        ' The name combines the layer number with .bmp, for example 2.bmp on layer 2.
        filename = filename & MapLayer.ToString & ".bmp"

        Cursor = Cursors.Default
    End Sub

    Private Sub picTileArrowLeft_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTileArrowLeft.MouseUp
        tileMouseHoover = 0
        tmrTileHoovers.Enabled = False
    End Sub

    Private Sub picTileArrowLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTileArrowLeft.MouseDown
        tileMouseHoover = 2
        tmrTileHoovers.Enabled = True
    End Sub

    Private Sub picLeftUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLeftUp.Click
        ' The diagonal and straight page buttons wrap each axis independently between 0 and 19.
        ' Moving up from PageY 0, for example, lands on page 19, which covers rows 285 to 299.
        PageX -= 1
        If PageX = -1 Then
            PageX = 19
        End If
        PageY -= 1
        If PageY = -1 Then
            PageY = 19
        End If
        Call DrawMap()
    End Sub

    Private Sub picPageLeftDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPageLeftDown.Click
        PageX -= 1
        If PageX = -1 Then
            PageX = 19
        End If
        PageY += 1
        If PageY = 20 Then
            PageY = 0
        End If
        Call DrawMap()
    End Sub

    Private Sub picPageRightDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPageRightDown.Click
        PageX += 1
        If PageX = 20 Then
            PageX = 0
        End If
        PageY += 1
        If PageY = 20 Then
            PageY = 0
        End If
        Call DrawMap()
    End Sub

    Private Sub picPageRightUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPageRightUp.Click
        PageY -= 1
        If PageY = -1 Then
            PageY = 19
        End If
        PageX += 1
        If PageX = 20 Then
            PageX = 0
        End If
        Call DrawMap()
    End Sub

    Private Sub picPageLeft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPageLeft.Click

        PageX -= 1

        If PageX = -1 Then
            PageX = 19
        End If

        Call DrawMap()
    End Sub

    Private Sub picPageRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPageRight.Click
        PageX += 1

        If PageX = 20 Then
            PageX = 0
        End If

        Call DrawMap()
    End Sub

    Private Sub picPageDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPageDown.Click
        PageY += 1

        If PageY = 20 Then
            PageY = 0
        End If

        Call DrawMap()
    End Sub

    Private Sub picPageUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPageUp.Click
        PageY -= 1

        If PageY = -1 Then
            PageY = 19
        End If

        Call DrawMap()
    End Sub

    Private Sub picChangeLayer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picChangeLayer.Click
        MapLayer += 1
        ' Layers cycle from 0 to 3, matching the four layer slots in mapTiles and in the saved
        ' file.
        If MapLayer = 4 Then
            MapLayer = 0
        End If
        DrawMap()

        Select Case MapLayer
            Case 0
                lblWorld.Text = "The Overworld"
            Case 1
                lblWorld.Text = "Building Level 1"
            Case 2
                lblWorld.Text = "Building Level 2"
            Case 3
                lblWorld.Text = "Underground"
        End Select
    End Sub

    Private Sub picNext2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNext2.Click
        ' Jumps two tiles forward with wrap-around. With maxTiles 89, for example, 89 goes to 1
        ' and 88 goes to 0.
        If NumTile = maxTiles Then
            NumTile = 1
        ElseIf NumTile = maxTiles - 1 Then
            NumTile = 0
        Else
            NumTile += 2
        End If
        redoTilePosition()
    End Sub

    Private Sub picNext1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNext1.Click
        If NumTile = maxTiles Then
            NumTile = 0
        Else
            NumTile += 1
        End If
        redoTilePosition()
    End Sub

    Private Sub picPrevious1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPrevious1.Click
        If NumTile = 0 Then
            NumTile = maxTiles
        Else
            NumTile -= 1
        End If
        redoTilePosition()
    End Sub

    Private Sub picPrevious2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPrevious2.Click
        ' Jumps two tiles backward with wrap-around. With maxTiles 89, for example, 1 goes to 89
        ' and 0 goes to 88.
        If NumTile = 1 Then
            NumTile = maxTiles
        ElseIf NumTile = 0 Then
            NumTile = maxTiles - 1
        Else
            NumTile -= 2
        End If
        redoTilePosition()
    End Sub

    Private Sub tmrTileHoovers_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrTileHoovers.Tick
        ' Steps once per tick in the direction that the held arrow set, wrapping at both ends of
        ' the list the same way picNext1 and picPrevious1 do.
        Select Case tileMouseHoover
            Case 1
                If NumTile = maxTiles Then
                    NumTile = 0
                Else
                    NumTile += 1
                End If
                redoTilePosition()
            Case 2
                If NumTile = 0 Then
                    NumTile = maxTiles
                Else
                    NumTile -= 1
                End If
                redoTilePosition()
        End Select

    End Sub

    Private Sub picLoadMap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picLoadMap.Click

        Dim x1 As Integer
        x1 = MsgBox("You will lose all changes since your last save, are you sure you want to reload the entire map?", MsgBoxStyle.OkCancel)
        If x1 = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        ' The whole page is redrawn afterwards because the reload replaces mapTiles behind the
        ' view.
        Call LoadMap(1)

        Call DrawMap()

        Cursor = Cursors.Default

    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Dim x As Integer
        Dim y As Integer

        For x = 0 To 19
            For y = 0 To 14
                Call DrawTile()
                ' Fills every cell of the current page and layer with NumTile and leaves the chest
                ' codes unchanged.
                mapTiles(x + (PageX * 20), y + (PageY * 15), MapLayer, 0) = NumTile
            Next
        Next

        Call DrawMap()
    End Sub

    Private Sub picCut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCut.Click

        Dim i As Byte
        Dim j As Byte

        For i = 0 To 19
            For j = 0 To 14
                ' Copies only the tile numbers of the visible page and layer.
                mapCopy(i, j) = mapTiles(i + (PageX * 20), j + (PageY * 15), MapLayer, 0)
            Next
        Next
    End Sub

    Private Sub picPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPaste.Click

        Dim i As Byte
        Dim j As Byte

        For i = 0 To 19
            For j = 0 To 14
                ' Pastes into whatever page and layer are current, so a page can be copied to
                ' another place or another layer.
                mapTiles(i + (PageX * 20), j + (PageY * 15), MapLayer, 0) = mapCopy(i, j)
            Next
        Next

        Call DrawMap()
    End Sub

    Private Sub picMinimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picMinimize.Click
        ' Minimizes the form through WindowState instead of closing it, so the map data stays in
        ' memory.
        WindowState = FormWindowState.Minimized
    End Sub
End Class

''' <summary>
''' Shows a status screen for the current hero and, on request, writes the same data to an HTML
''' report. The Load handler fills every control once from shared variables such as HEROID,
''' ChickenName, ChickenRank, Items and mapTiles, and from the image lists on graphicsForm, so those
''' values must be set before the form is shown. Each chicken slot's click handler stores its
''' zero-based slot in the shared CHICKENSELECTED and only then opens frmChickenStatus as a modal
''' dialog. The OK label and any key press dispose the form, which also disposes the two background
''' bitmaps loaded at startup.
''' </summary>
Public Class frmStatusScreen


    ''' <summary>
    ''' Starts from the base class's parameters and ORs one extra bit into the extended window
    ''' style, so every style bit the base already set is kept.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ExStyle = (cp.ExStyle Or &H2000000)
            Return cp
        End Get
    End Property

    Private Sub frmStatusScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These styles make the form paint itself with double buffering; UpdateStyles applies them
        ' at once. They are set on the form only, not on its child controls.
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()

        ' The relative path is resolved against the process's current working directory, and a
        ' missing file throws here and stops the rest of Load.
        Panel1.BackgroundImage = New Bitmap("statusbackground.jpg")
        ' AddressOf binds to this particular Bitmap instance, so this image is disposed when the
        ' form is disposed, even if BackgroundImage is later replaced.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose

        Me.BackgroundImage = New Bitmap("background.jpg")
        AddHandler Disposed, AddressOf Me.BackgroundImage.Dispose
        ' All twelve chicken boxes and PictureBox15 share the single form background Bitmap. It is
        ' disposed once, through the handler above, so disposing it through any one box would
        ' break all of them.
        picChicken1.BackgroundImage = Me.BackgroundImage
        picChicken2.BackgroundImage = Me.BackgroundImage
        picChicken3.BackgroundImage = Me.BackgroundImage
        picChicken4.BackgroundImage = Me.BackgroundImage
        picChicken5.BackgroundImage = Me.BackgroundImage
        picChicken6.BackgroundImage = Me.BackgroundImage
        picChicken7.BackgroundImage = Me.BackgroundImage
        picChicken8.BackgroundImage = Me.BackgroundImage
        picChicken9.BackgroundImage = Me.BackgroundImage
        picChicken10.BackgroundImage = Me.BackgroundImage
        picChicken11.BackgroundImage = Me.BackgroundImage
        picChicken12.BackgroundImage = Me.BackgroundImage
        PictureBox15.BackgroundImage = Me.BackgroundImage

        'Load images and information from variables
        PictureBox15.Image = graphicsForm.ImageHeroFaces.Images(HEROID)
        lblDescription.Text = getTrainerAbilityDescription(HEROID, 0)
        lblAbility1.Text = "Ability 1:  " & getTrainerAbilityDescription(HEROID, 1)
        lblAbility2.Text = "Ability 2:  " & getTrainerAbilityDescription(HEROID, 2)
        lblAbility3.Text = "Ability 3:  " & getTrainerAbilityDescription(HEROID, 3)

        ' Names are shown for all twelve slots whatever their rank, while pictures below appear
        ' only for slots with a nonzero rank.
        lblName1.Text = ChickenName(0)
        lblName2.Text = ChickenName(1)
        lblName3.Text = ChickenName(2)
        lblName4.Text = ChickenName(3)
        lblName5.Text = ChickenName(4)
        lblName6.Text = ChickenName(5)
        lblName7.Text = ChickenName(6)
        lblName8.Text = ChickenName(7)
        lblName9.Text = ChickenName(8)
        lblName10.Text = ChickenName(9)
        lblName11.Text = ChickenName(10)
        lblName12.Text = ChickenName(11)

        ' A rank of 0 marks an empty slot. Such a slot keeps only the shared background, and
        ' loadChickenScreen uses the same test to ignore clicks on it.
        If ChickenRank(0) <> 0 Then
            picChicken1.Image = graphicsForm.ImageChicken.Images(ChickenType(0))
        End If
        If ChickenRank(1) <> 0 Then
            picChicken2.Image = graphicsForm.ImageChicken.Images(ChickenType(1))
        End If
        If ChickenRank(2) <> 0 Then
            picChicken3.Image = graphicsForm.ImageChicken.Images(ChickenType(2))
        End If
        If ChickenRank(3) <> 0 Then
            picChicken4.Image = graphicsForm.ImageChicken.Images(ChickenType(3))
        End If
        If ChickenRank(4) <> 0 Then
            picChicken5.Image = graphicsForm.ImageChicken.Images(ChickenType(4))
        End If
        If ChickenRank(5) <> 0 Then
            picChicken6.Image = graphicsForm.ImageChicken.Images(ChickenType(5))
        End If
        If ChickenRank(6) <> 0 Then
            picChicken7.Image = graphicsForm.ImageChicken.Images(ChickenType(6))
        End If
        If ChickenRank(7) <> 0 Then
            picChicken8.Image = graphicsForm.ImageChicken.Images(ChickenType(7))
        End If
        If ChickenRank(8) <> 0 Then
            picChicken9.Image = graphicsForm.ImageChicken.Images(ChickenType(8))
        End If
        If ChickenRank(9) <> 0 Then
            picChicken10.Image = graphicsForm.ImageChicken.Images(ChickenType(9))
        End If
        If ChickenRank(10) <> 0 Then
            picChicken11.Image = graphicsForm.ImageChicken.Images(ChickenType(10))
        End If
        If ChickenRank(11) <> 0 Then
            picChicken12.Image = graphicsForm.ImageChicken.Images(ChickenType(11))
        End If

        ' The box order does not follow the image order. For example, PictureBox3 shows image 7
        ' and PictureBox4 shows image 2, whereas lblItem1 to lblItem8 show Items(0) to Items(7) in
        ' order.
        PictureBox1.Image = graphicsForm.ImageItems.Images(0)
        PictureBox2.Image = graphicsForm.ImageItems.Images(1)
        PictureBox3.Image = graphicsForm.ImageItems.Images(7)
        PictureBox4.Image = graphicsForm.ImageItems.Images(2)
        PictureBox5.Image = graphicsForm.ImageItems.Images(8)
        PictureBox6.Image = graphicsForm.ImageItems.Images(6)
        PictureBox7.Image = graphicsForm.ImageItems.Images(9)
        PictureBox8.Image = graphicsForm.ImageItems.Images(10)

        ' Only a value of exactly 1 shows a medal; any other value leaves the designer's
        ' visibility unchanged.
        If Medals(0) = 1 Then
            picMedal1.Visible = True
        End If
        If Medals(1) = 1 Then
            picMedal2.Visible = True
        End If
        If Medals(2) = 1 Then
            picMedal3.Visible = True
        End If

        'Compute the number of chests found
        Dim X, Y, TotalChests As Integer
        ' A Byte is enough for Z because it only runs from 0 to 4.
        Dim Z As Byte
        ' The count starts at the total of 350 and drops by one for each cell whose chest value
        ' (index 1 of the last dimension) is still above zero, across 400 x 300 cells on each of 4
        ' layers. For example, 12 such cells remaining gives "338 out of 350".
        TotalChests = 350
        Z = 0
        ' Each Do…Loop Until runs its body before testing, and each loop stops when its counter
        ' equals the bound. That makes 400 × 300 × 4 = 480,000 checks.
        Do
            X = 0
            Do
                Y = 0
                Do
                    ' mapTiles must have at least 400 x 300 x 4 cells in the first three
                    ' dimensions and at least 2 in the last, or this throws.
                    If mapTiles(X, Y, Z, 1) > 0 Then
                        TotalChests -= 1
                    End If
                    Y += 1
                Loop Until Y = 300
                X += 1
            Loop Until X = 400
            Z += 1
        Loop Until Z = 4

        lblChests.Text = "You have found " & TotalChests & " out of 350 treasure chests."
        ' The & operator converts the numeric counters to text, for example "You have 3 wins, 1
        ' forfiets, 2 losses."
        lblWins.Text = "You have " & WINS & " wins, " & FORFIETS & " forfiets, " & LOSSES & " losses."
        lblCash.Text = "You have " & CASH & " rubies."

        ' Each label shows the raw count for one item slot, matching the order of the item
        ' pictures set above only by position.
        lblItem1.Text = Items(0).ToString
        lblItem2.Text = Items(1).ToString
        lblItem3.Text = Items(2).ToString
        lblItem4.Text = Items(3).ToString
        lblItem5.Text = Items(4).ToString
        lblItem6.Text = Items(5).ToString
        lblItem7.Text = Items(6).ToString
        lblItem8.Text = Items(7).ToString


    End Sub

    ''' <summary>
    ''' Each chicken click handler sets CHICKENSELECTED to its slot number minus one before calling
    ''' loadChickenScreen. For example, picChicken1 gives 0 and picChicken12 gives 11.
    ''' </summary>
    Private Sub picChicken1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken1.Click
        CHICKENSELECTED = 0
        loadChickenScreen()

    End Sub

    ''' <summary>
    ''' The click sound plays even for an empty slot. ShowDialog blocks until the chicken screen
    ''' closes, and the explicit Dispose is needed because a form shown with ShowDialog is not
    ''' disposed when it closes.
    ''' </summary>
    Private Sub loadChickenScreen()
        'Only load the chicken screen for chickens that are owned by the hero, and do nothing if the chicken is not owned
        playClickSound()
        If ChickenRank(CHICKENSELECTED) <> 0 Then
            Dim ChickenScreen As New frmChickenStatus
            ChickenScreen.ShowDialog()
            ChickenScreen.Dispose()

        End If

    End Sub

    Private Sub picChicken2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken2.Click
        CHICKENSELECTED = 1
        loadChickenScreen()
    End Sub

    Private Sub picChicken3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken3.Click
        CHICKENSELECTED = 2
        loadChickenScreen()
    End Sub

    Private Sub picChicken4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken4.Click
        CHICKENSELECTED = 3
        loadChickenScreen()

    End Sub

    Private Sub picChicken5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken5.Click
        CHICKENSELECTED = 4
        loadChickenScreen()

    End Sub

    Private Sub picChicken6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken6.Click
        CHICKENSELECTED = 5
        loadChickenScreen()

    End Sub

    Private Sub picChicken7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken7.Click
        CHICKENSELECTED = 6
        loadChickenScreen()

    End Sub

    Private Sub picChicken8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken8.Click
        CHICKENSELECTED = 7
        loadChickenScreen()

    End Sub

    Private Sub picChicken9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken9.Click
        CHICKENSELECTED = 8
        loadChickenScreen()

    End Sub

    ''' <summary>
    ''' Dispose closes and frees the form and raises Disposed, which releases both bitmaps loaded in
    ''' Load.
    ''' </summary>
    Private Sub lblOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOk.Click
        playClickSound()
        Dispose()

    End Sub

    Private Sub picChicken10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken10.Click
        CHICKENSELECTED = 9
        loadChickenScreen()
    End Sub

    Private Sub picChicken11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken11.Click
        CHICKENSELECTED = 10
        loadChickenScreen()

    End Sub

    Private Sub picChicken12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picChicken12.Click
        CHICKENSELECTED = 11
        loadChickenScreen()

    End Sub

    ''' <summary>
    ''' No key is filtered, so any key that reaches the form closes it, without the click sound.
    ''' </summary>
    Private Sub frmStatusScreen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dispose()
    End Sub

    Private Sub lblReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblReport.LinkClicked
        ' The report path is whatever FILENAME holds after GETPATH, with "report.html" appended.
        ' CreateText overwrites an existing file of that name.
        GETPATH()
        FILENAME &= "report.html"
        Dim tw As System.IO.StreamWriter
        tw = System.IO.File.CreateText(FILENAME)
        tw.WriteLine("<html>")
        tw.WriteLine("<body>")

        ' All values are written into the HTML as-is, so a name containing characters such as < or
        ' & becomes part of the markup.
        tw.WriteLine("<b>Chicken Fighters 2006 Trainer and Chicken Report</b>")
        tw.WriteLine("</br>")
        tw.WriteLine("Date:  " & DateTime.Now.ToString)
        tw.WriteLine("</br>")
        tw.WriteLine("Trainer:  " & HERONAME)
        tw.WriteLine("</br>")
        tw.WriteLine("Cash:  " & CASH.ToString)
        tw.WriteLine("</br>")
        tw.WriteLine("Wins:  " & WINS.ToString)
        tw.WriteLine("</br>")
        tw.WriteLine("Losses:  " & LOSSES.ToString)
        tw.WriteLine("</br>")

        tw.WriteLine("</br>")

        tw.WriteLine("<b>Chickens Owned</b>")
        tw.WriteLine("</br>")

        Dim I As Integer
        ' The report covers only slots 0 to getChickenCount() − 1, whereas Load tests each slot's
        ' rank. For a count of 0, the upper bound is −1 and the body never runs.
        For I = 0 To getChickenCount() - 1
            If getChickenCount() = 0 Then
                Exit For
            End If

            tw.WriteLine("Name:  " & ChickenName(I))
            tw.WriteLine("</br>")

            ' Types 0 to 7 map to names. Any other value writes no Type line, but the break after
            ' it is still written, leaving an empty line.
            Select Case ChickenType(I)
                Case 0
                    tw.WriteLine("Type:  Sky")
                Case 1
                    tw.WriteLine("Type:  Arctic")
                Case 2
                    tw.WriteLine("Type:  Aqua")
                Case 3
                    tw.WriteLine("Type:  Earth")
                Case 4
                    tw.WriteLine("Type:  Dark")
                Case 5
                    tw.WriteLine("Type:  Demon")
                Case 6
                    tw.WriteLine("Type:  Rainbow")
                Case 7
                    tw.WriteLine("Type:  Robotic")
            End Select
            tw.WriteLine("</br>")

            ' HP, MP and experience below are written as current / maximum, for example "HP:  30 /
            ' 50".
            tw.WriteLine("Rank:  " & ChickenRank(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("Weapon:  " & ChickenWeapon(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("Armor:  " & ChickenArmor(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("Helmet:  " & ChickenHelmet(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("Power:  " & ChickenPower(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("Defense:  " & ChickenDefense(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("Speed:  " & ChickenSpeed(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("HP:  " & ChickenHp(I).ToString & " / " & ChickenHpMax(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("MP:  " & ChickenMp(I).ToString & " / " & ChickenMpMax(I).ToString)
            tw.WriteLine("</br>")
            ' Special abilities are concatenated directly without ToString, relying on & to
            ' convert them.
            tw.WriteLine("Special Ability 1:  " & ChickenSpecial1(I))
            tw.WriteLine("</br>")
            tw.WriteLine("Special Ability 2:  " & ChickenSpecial2(I))
            tw.WriteLine("</br>")
            tw.WriteLine("Special Ability 3:  " & ChickenSpecial3(I))
            tw.WriteLine("</br>")

            tw.WriteLine("Experience:  " & ChickenExperience(I).ToString & " / " & ChickenExperienceNext(I).ToString)
            tw.WriteLine("</br>")

            tw.WriteLine("Wins:  " & chickenWins(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("Losses:  " & chickenLosses(I).ToString)
            tw.WriteLine("</br>")
            tw.WriteLine("Forfiets:  " & chickenForfeits(I).ToString)
            tw.WriteLine("</br>")


            tw.WriteLine("</br>")
        Next

        tw.WriteLine("</body>")
        tw.WriteLine("</html>")

        ' Close flushes the buffered text and releases the file before the message box reports it.
        tw.Close()

        ' The message shows the full path built from FILENAME, so the user can find the report.
        MsgBox("Report generated.  File is:  " & FILENAME)

    End Sub


End Class

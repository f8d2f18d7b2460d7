' Pairs two chickens from the shared roster arrays and pays to breed them. CHICKEN and CHICKEN2
' hold the two parent slot indices; the arrow handlers step them through slots 0 to 11, and
' doCaptions redraws the pictures, names and cost after every change. The breed handler checks the
' pair, deducts the cost, and rolls at random. A high roll writes a new chick into the slot
' returned by getChickenCount, taking its type and specials from one parent or the other; a low
' roll gives nothing. The form disposes itself after a completed breed attempt or when Return is
' clicked.
Imports System.Windows.Forms
Imports System.Drawing
Public Class frmBreed

    ''' <summary>
    ''' Roster indices of the first and second parent. Load sets them to 0 and 1.
    ''' </summary>
    Dim CHICKEN, CHICKEN2 As Integer

    Private Sub lblReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReturn.Click
        Me.Dispose()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim Param As CreateParams = MyBase.CreateParams
            ' ORs the extended window style &H2000000 (WS_EX_COMPOSITED) into the creation
            ' parameters, so Windows composites the painting of the form and its child controls.
            Param.ExStyle = Param.ExStyle Or &H2000000
            Return Param
        End Get
    End Property

    Private Sub frmBreed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Double Buffer Form
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.CacheText, True)
        UpdateStyles()

        'Button Arrows
        Panel1.BackgroundImage = New Bitmap("background.jpg")
        ' The bitmap is read from a path relative to the working directory. Its Dispose is tied to
        ' the form's Disposed event, so the image is released when the form goes. Both chicken
        ' pictures reuse this one bitmap as their background rather than loading copies.
        AddHandler Disposed, AddressOf Panel1.BackgroundImage.Dispose
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image
        picTileArrowLeft2.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowRight2.Image = GraphicsForm.picTileArrowRight.Image

        'Chicken Background
        picChicken.BackgroundImage = Panel1.BackgroundImage
        picChicken2.BackgroundImage = Panel1.BackgroundImage
        ' The pickers start on different slots, so the first pair can pass the same-chicken check.
        CHICKEN = 0
        CHICKEN2 = 1
        doCaptions()

    End Sub

    Private Sub lblBreed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBreed.Click
        If CHICKEN = CHICKEN2 Then
            MsgBox("You cannot breed the same chicken together!")
            Exit Sub
        End If
        If ChickenType(CHICKEN) = 7 Or ChickenType(CHICKEN2) = 7 Then
            MsgBox("You cannot breed Robotic chickens!")
            Exit Sub
        End If
        ' Cost is three times each parent's rank, summed. For example, ranks 2 and 5 give 6 + 15 =
        ' 21, the same figure doCaptions shows.
        If CASH < (ChickenRank(CHICKEN) * 3 + ChickenRank(CHICKEN2) * 3) Then
            MsgBox("You do not have enough money!")
            Exit Sub
        End If

        CASH = CASH - (ChickenRank(CHICKEN) * 3 + ChickenRank(CHICKEN2) * 3)
        ' A roll of 50 or more produces a chick. Anything lower shows only the egg message, but
        ' the cost has already been deducted.
        Select Case RAND(0, 100)
            Case Is >= 50
                Dim CHICKENC As Byte = getChickenCount()
                ' The slot is reset first, so the += stat lines below add to the reset values
                ' instead of to leftover data.
                resetChicken(CHICKENC)
                ChickenRank(CHICKENC) = 1
                If RAND(1, 2) = 2 Then
                    ChickenType(CHICKENC) = ChickenType(CHICKEN)
                Else
                    ChickenType(CHICKENC) = ChickenType(CHICKEN2)
                End If
                ChickenName(CHICKENC) = getRandomChickenName()
                ' getChickenStats is indexed by stat: 0 for HP, 1 for MP, 2 for power, 3 for speed
                ' and 4 for defense. Current HP and MP then start full.
                ChickenPower(CHICKENC) += getChickenStats(ChickenType(CHICKENC), 2)
                ChickenHpMax(CHICKENC) += getChickenStats(ChickenType(CHICKENC), 0)
                ChickenMpMax(CHICKENC) += getChickenStats(ChickenType(CHICKENC), 1)
                ChickenDefense(CHICKENC) += getChickenStats(ChickenType(CHICKENC), 4)
                ChickenSpeed(CHICKENC) += getChickenStats(ChickenType(CHICKENC), 3)
                ChickenHp(CHICKENC) = ChickenHpMax(CHICKENC)
                ChickenMp(CHICKENC) = ChickenMpMax(CHICKENC)
                ' Experience begins at the rank 1 threshold, and the next target is the rank 2
                ' threshold.
                ChickenExperience(CHICKENC) = getExpNext(ChickenRank(CHICKENC))
                ChickenExperienceNext(CHICKENC) = getExpNext(ChickenRank(CHICKENC) + 1)
                If RAND(1, 2) = 2 Then
                    ' Special1 and Special4 are inherited together as a pair, both from one parent
                    ' picked by coin flip.
                    ChickenSpecial1(CHICKENC) = ChickenSpecial1(CHICKEN)
                    ChickenSpecial4(CHICKENC) = ChickenSpecial4(CHICKEN)
                Else
                    ChickenSpecial1(CHICKENC) = ChickenSpecial1(CHICKEN2)
                    ChickenSpecial4(CHICKENC) = ChickenSpecial4(CHICKEN2)
                End If
                ' If exactly one parent has a non-empty Special2, the child takes that parent's
                ' Special2 and Special5. If both or neither have one, a coin flip decides.
                ' Special3 and Special6 follow the same rule below.
                If ChickenSpecial2(CHICKEN) <> "" And ChickenSpecial2(CHICKEN2) = "" Then
                    ChickenSpecial2(CHICKENC) = ChickenSpecial2(CHICKEN)
                    ChickenSpecial5(CHICKENC) = ChickenSpecial5(CHICKEN)
                ElseIf ChickenSpecial2(CHICKEN2) <> "" And ChickenSpecial2(CHICKEN) = "" Then
                    ChickenSpecial2(CHICKENC) = ChickenSpecial2(CHICKEN2)
                    ChickenSpecial5(CHICKENC) = ChickenSpecial5(CHICKEN2)
                Else
                    If RAND(1, 2) = 2 Then
                        ChickenSpecial2(CHICKENC) = ChickenSpecial2(CHICKEN)
                        ChickenSpecial5(CHICKENC) = ChickenSpecial5(CHICKEN)
                    Else
                        ChickenSpecial2(CHICKENC) = ChickenSpecial2(CHICKEN2)
                        ChickenSpecial5(CHICKENC) = ChickenSpecial5(CHICKEN2)
                    End If
                End If
                If ChickenSpecial3(CHICKEN) <> "" And ChickenSpecial3(CHICKEN2) = "" Then
                    ChickenSpecial3(CHICKENC) = ChickenSpecial3(CHICKEN)
                    ChickenSpecial6(CHICKENC) = ChickenSpecial6(CHICKEN)
                ElseIf ChickenSpecial3(CHICKEN2) <> "" And ChickenSpecial3(CHICKEN) = "" Then
                    ChickenSpecial3(CHICKENC) = ChickenSpecial3(CHICKEN2)
                    ChickenSpecial6(CHICKENC) = ChickenSpecial6(CHICKEN2)
                Else
                    If RAND(1, 2) = 2 Then
                        ChickenSpecial3(CHICKENC) = ChickenSpecial3(CHICKEN)
                        ChickenSpecial6(CHICKENC) = ChickenSpecial6(CHICKEN)
                    Else
                        ChickenSpecial3(CHICKENC) = ChickenSpecial3(CHICKEN2)
                        ChickenSpecial6(CHICKENC) = ChickenSpecial6(CHICKEN2)
                    End If
                End If
                MsgBox(ChickenName(CHICKENC) & " is born!")
            Case Else
                MsgBox("You bred the chickens and all you got was an egg!!!")
        End Select
        ' Rejected attempts exit earlier and keep the form open. Only a paid attempt closes it.
        Me.Dispose()

    End Sub

    Private Sub doCaptions()
        ' Rank 0 marks an empty slot. Only the first picker shows the picNone image for it; the
        ' second picker always looks up an image by type.
        If ChickenRank(CHICKEN) <> 0 Then
            picChicken.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKEN))
            lblName.Text = ChickenName(CHICKEN)
        Else
            picChicken.Image = GraphicsForm.picNone.Image
            lblName.Text = ""
        End If
        picChicken2.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKEN2))
        lblName2.Text = ChickenName(CHICKEN2)
        lblCost.Text = "Breeding these two chickens will cost:   " & ((ChickenRank(CHICKEN) * 3) + (ChickenRank(CHICKEN2) * 3))
    End Sub

    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click
        PlayClickSound()
        CHICKEN += 1
        ' Stepping right wraps from 12 to 0. Landing on an empty slot also jumps back to 0.
        If CHICKEN = 12 Then CHICKEN = 0
        If ChickenRank(CHICKEN) = 0 Then CHICKEN = 0
        doCaptions()
    End Sub

    Private Sub picTileArrowRight2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight2.Click
        PlayClickSound()
        CHICKEN2 += 1
        ' The second picker uses the same wrap rules as the first.
        If CHICKEN2 = 12 Then CHICKEN2 = 0
        If ChickenRank(CHICKEN2) = 0 Then CHICKEN2 = 0
        doCaptions()
    End Sub

    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click
        PlayClickSound()
        CHICKEN -= 1
        ' Stepping left from 0 wraps to 11. If that slot is empty, the index moves to
        ' getChickenCount() - 1. For example, with 4 chickens, 0 goes to 11, which is empty, so it
        ' lands on 3.
        If CHICKEN = -1 Then CHICKEN = 11
        If ChickenRank(CHICKEN) = 0 Then CHICKEN = getChickenCount() - 1
        doCaptions()
    End Sub

    Private Sub picTileArrowLeft2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft2.Click
        PlayClickSound()
        CHICKEN2 -= 1
        If CHICKEN2 = -1 Then CHICKEN2 = 11
        ' This uses the same left-wrap rule as the first picker.
        If ChickenRank(CHICKEN2) = 0 Then CHICKEN2 = getChickenCount() - 1
        doCaptions()
    End Sub
End Class

''' <summary>
''' Drives the game's forms without showing them: it calls their load, click, key and tick handlers
''' by name, then checks label texts and the game's shared globals, which these forms read and write
''' directly. xUnit builds a new instance for each test, so the constructor runs before every test.
''' It resets the globals with CLEARMEMORY and points the working folder at the output folder.
''' Message boxes are answered by AnswerMessageBoxes, and the texts they showed are checked through
''' MessagesShown.
''' </summary>
Public Class FormsTests
    Public Sub New()
        Environment.CurrentDirectory = Application.StartupPath
        ' 27 is the value of Keys.Escape, so the Escape press sent to frmAnime below matches the
        ' cancel key.
        KeyCANCEL = 27
        CLEARMEMORY()
    End Sub

    <Fact>
    Public Sub TheIntroPagesThroughTheStoryAndClosesAtTheEnd()
        ' FightType 0 selects the intro story, whose first page carries the game's title.
        FightType = 0
        Dim frm As New frmScene
        CallMember(frm, "frmScene_Load", frm, EventArgs.Empty)
        Assert.Equal("Chicken Fighters 2012", frm.lblTitle.Text)

        ' Four Next clicks turn to the fifth page, the one about Marlee; Space presses later turn
        ' pages the same way.
        For page As Integer = 1 To 4
            Click(frm, "lblNext_Click")
        Next
        Assert.Equal("Marlee", frm.lblTitle.Text)
        Assert.Equal(GetTrainerAbilityDescription(2, 0), frm.lblText.Text)

        For page As Integer = 5 To 9
            CallMember(frm, "frmScene_KeyDown", frm, New KeyEventArgs(Keys.Space))
        Next
        ' After five more pages the Next label reads "( Return )", and clicking it then disposes
        ' the form instead of turning a page.
        Assert.Equal("( Return )", frm.lblNext.Text)
        Click(frm, "lblNext_Click")
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub AnItemHealsTheHurtChickenLowersTheCountAndIsRefusedAtZero()
        ' A Seed heals 10 here: HP 5 becomes 15, still under the maximum of 20.
        ChickenRank(0) = 1 : ChickenHpMax(0) = 20 : ChickenHp(0) = 5
        CHICKENSELECTED = 0
        Items(0) = 1
        AnswerMessageBoxes()
        Using frm As New frmItem
            CallMember(frm, "frmItem_Load", frm, EventArgs.Empty)
            Assert.Equal("Seed:  1", frm.lblItemName.Text)

            Click(frm, "lblUse_Click")
            Assert.Equal(15, ChickenHp(0))
            Assert.Equal(0, Items(0))
            Assert.Equal("Health: 15 / 20", frm.lblHealth.Text)

            ' With the Seed count at 0 the second use is refused before any healing, so HP stays
            ' 15 and only the refusal message is shown.
            Click(frm, "lblUse_Click")
            Assert.Equal(15, ChickenHp(0))
            Assert.Equal({"You do not have any of this item!"}, MessagesShown)
        End Using
    End Sub

    <Fact>
    Public Sub AnItemIsRefusedToARoboticChickenAndToADeadOne()
        ' Type 7 is refused as robotic; the chicken is then made type 3 with 0 HP and refused as
        ' dead, so both Seeds stay and HP stays 0.
        ChickenRank(0) = 1 : ChickenHpMax(0) = 20 : ChickenHp(0) = 5 : ChickenType(0) = 7
        CHICKENSELECTED = 0
        Items(0) = 2
        AnswerMessageBoxes()
        Using frm As New frmItem
            CallMember(frm, "frmItem_Load", frm, EventArgs.Empty)
            Click(frm, "lblUse_Click")
            ChickenType(0) = 3 : ChickenHp(0) = 0
            Click(frm, "lblUse_Click")
        End Using
        Assert.Equal({"Robotic chickens cant use items!", "This chicken is dead!  You have to visit the zoo to revive it!"}, MessagesShown)
        Assert.Equal({0, 2}, {ChickenHp(0), Items(0)})
    End Sub

    <Fact>
    Public Sub ThePCDialogPlaysAndClosesOnCancel()
        Dim frm As New frmAnime
        CallMember(frm, "frmAnime_Load", frm, EventArgs.Empty)
        Assert.True(frm.tmrAnime.Enabled)
        Dim startLeft As Integer = frm.picChicken.Left

        ' Two ticks move the chicken picture 16 pixels to the right.
        CallMember(frm, "tmrAnime_Tick", frm, EventArgs.Empty)
        CallMember(frm, "tmrAnime_Tick", frm, EventArgs.Empty)
        Assert.Equal(startLeft + 16, frm.picChicken.Left)

        CallMember(frm, "frmAnime_KeyDown", frm, New KeyEventArgs(Keys.Escape))
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub ThePetStoreIsRefusedWithoutCashAndFillsTheFirstFreeSlot()
        ChickenRank(0) = 3 : ChickenName(0) = "Bobo"
        CASH = 9
        AnswerMessageBoxes()
        Dim frm As New frmChickenChoose
        CallMember(frm, "frmChickenChoose_Load", frm, EventArgs.Empty)
        ' Two right arrows from the first type land on Aqua, stored as type 2.
        Click(frm, "picTileArrowRight_Click")
        Click(frm, "picTileArrowRight_Click")
        Assert.Equal("Type:  Aqua", frm.lblType.Text)

        ' 9 rubies are short of the price, so nothing is bought and cash stays 9.
        Click(frm, "lblBuy_Click")
        Assert.Contains("You do not have enough money!", MessagesShown)
        Assert.Equal(1, CInt(getChickenCount()))
        Assert.Equal(9, CASH)

        ' The price is 10 (25 leaves 15); slot 0 holds Bobo, so the new chicken takes slot 1 at
        ' rank 1 with full HP, and the form closes after the sale.
        CASH = 25
        Click(frm, "lblBuy_Click")
        Assert.Equal(15, CASH)
        Assert.Equal(2, CInt(getChickenCount()))
        Assert.Equal(1, ChickenRank(1))
        Assert.Equal(2, ChickenType(1))
        Assert.True(ChickenHp(1) > 6 AndAlso ChickenHp(1) = ChickenHpMax(1))
        Assert.Equal(GetChickenAbilityDescription(2, 1), ChickenSpecial1(1))
        Assert.Equal(10, ChickenExperienceNext(1))
        Assert.Contains(ChickenName(1) & " is now yours!", MessagesShown)
        Assert.True(frm.IsDisposed)
    End Sub
End Class

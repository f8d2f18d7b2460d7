Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The battle, through frmBattle's own handlers: the globals are set as the arcade sets them, the
''' speed bars filled by their timers' ticks and the commands clicked; the callers read the result
''' from the globals.
''' </summary>
Public Class BattleTests
    Implements IDisposable

    Public Sub New()
        Environment.CurrentDirectory = Application.StartupPath
        CLEARMEMORY()
        Dispose()
        For z As Integer = 0 To 7 : Items(z) = 0 : Next
        EnableMidi = 0 : EnableSound = 0
        HEROID = 0 : HERONAME = "Frank" : PictureEnemy = 0 : EnemyName = "Joey" : BATTLEARENA = 1 : FightType = 30

        ' The player's Arctic chicken in slot 0 hits every time (power 500) for 1 (no claws).
        CHICKENSELECTED = 0 : ChickenName(0) = "Bobo" : ChickenType(0) = 1 : ChickenRank(0) = 2
        ChickenHpMax(0) = 50 : ChickenHp(0) = 50 : ChickenMpMax(0) = 30 : ChickenMp(0) = 30
        ChickenPower(0) = 500 : ChickenDefense(0) = 5 : ChickenSpeed(0) = 10
        ChickenSpecial4(0) = "SBall" : ChickenSpecial5(0) = "Freez" : ChickenSpecial6(0) = "Glacr"

        ' The enemy hits every time too; it has no items and no skill points.
        ChickenEnemyName = "Kiki" : ChickenTypeEnemy = 3 : ChickenRankEnemy = 2
        ChickenHpMaxEnemy = 100 : ChickenHpEnemy = 100 : ChickenMpMaxEnemy = 10 : ChickenMpEnemy = 0
        ChickenPowerEnemy = 500 : ChickenDefenseEnemy = 0 : ChickenSpeedEnemy = 10 : ChickenWeaponEnemy = 0
        ChickenSpecial1Enemy = "Bury" : ChickenSpecial2Enemy = "Drain" : ChickenSpecial3Enemy = "Wind"
        ChickenItemsEnemy(0) = 0 : ChickenItemsEnemy(1) = 0 : ChickenItemsEnemy(2) = 0
    End Sub

    ''' <summary>Puts back what CLEARMEMORY leaves, for the next test of any class.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        FORFIETS = 0 : chickenWins(0) = 0 : chickenLosses(0) = 0 : chickenForfeits(0) = 0
        EnableAutoBattle = 0 : ISCONNECTED = False
    End Sub

    ''' <summary>Opens the battle as ShowDialog does (its Load) and fills the player's speed bar.</summary>
    Private Shared Function StartBattle() As frmBattle
        Dim battle As New frmBattle
        CallMember(battle, "frmBattle_Load", battle, EventArgs.Empty)
        PlayerTurn(battle)
        Return battle
    End Function

    Private Shared Sub PlayerTurn(ByVal battle As frmBattle)
        For tick As Integer = 1 To 20
            Click(battle, "tmrSpeed1_Tick")
        Next
        Assert.False(battle.tmrSpeed1.Enabled)
    End Sub

    ''' <summary>Fills the computer enemy's speed bar to its last step: one tick of tmrSpeed2 is its turn.</summary>
    Private Shared Sub EnemyTurn(ByVal battle As frmBattle)
        battle.barSpeedYou.Value = battle.barSpeedYou.Maximum - 1
        Click(battle, "tmrSpeed2_Tick")
    End Sub

    <Fact>
    Public Sub AfterThePlayersHideHisOwnHitsStillHurtTheEnemy()
        ChickenSpecial5(0) = "Hide"
        Dim battle As frmBattle = StartBattle()
        Click(battle, "lbl3_Click")
        Click(battle, "lbl2_Click")
        Assert.Equal(22, ChickenMp(0))

        PlayerTurn(battle)
        Click(battle, "lbl1_Click")
        Assert.Equal(99, ChickenHpEnemy)
        battle.Dispose()
    End Sub

    <Fact>
    Public Sub ThePlayersMightDoesNotRaiseTheEnemysHits()
        ChickenSpecial5(0) = "Might"
        Dim battle As frmBattle = StartBattle()
        Click(battle, "lbl3_Click")
        Click(battle, "lbl2_Click")

        ' The enemy's bare claws hit for 1.
        EnemyTurn(battle)
        Assert.Equal(49, ChickenHp(0))
        battle.Dispose()
    End Sub

    <Fact>
    Public Sub TheEnemyHidesForItsPointsAndComesBackWhenTheSkillRunsOut()
        ChickenSpecial1Enemy = "Hide" : ChickenSpecial2Enemy = "Hide" : ChickenSpecial3Enemy = "Hide" : ChickenMpEnemy = 10
        Dim battle As New frmBattle
        battle.Show()
        Do Until battle.txtText.Text = "Kiki has used Hide!"
            Assert.True(ChickenHp(0) > 1)
            EnemyTurn(battle)
        Loop
        Assert.False(battle.picChicken2.Visible)
        Assert.Equal(2, ChickenMpEnemy)

        ' Hidden, the player's hit misses it; 30 seconds on it is back.
        PlayerTurn(battle)
        Click(battle, "lbl1_Click")
        Assert.Equal(100, ChickenHpEnemy)
        For second As Integer = 1 To 30
            Click(battle, "tmrSpecialAbility_Tick")
        Next
        Assert.True(battle.picChicken2.Visible)
        battle.Dispose()
    End Sub

    <Fact>
    Public Sub TrainerAbilitiesChangeTheFiguresTheyName()
        ' Kan (HEROID 0): Nature, Skill, Command.
        For n As Integer = 0 To 2 : TrainerAbilities(n) = GetTrainerAbilityDescription(0, n + 1) : Next
        ChickenHpMax(0) = 1000 : ChickenHp(0) = 1000 : ChickenMpMaxEnemy = 1000 : ChickenMpEnemy = 1000
        ChickenSpecial1Enemy = "Bury" : ChickenSpecial2Enemy = "Bury" : ChickenSpecial3Enemy = "Bury"
        Dim battle As frmBattle = StartBattle()
        Assert.Equal(60, battle.barBehaviorME.Value)
        Click(battle, "lbl3_Click")
        Click(battle, "lbl3_Click")
        Assert.Equal(21, ChickenMp(0))
        ' Bury's 5 to 8 damage is 4 to 7.
        Dim damages As New List(Of Integer)
        Do Until damages.Count = 20
            Dim hp As Integer = ChickenHp(0)
            EnemyTurn(battle)
            If battle.txtText.Text = "Kiki has used Bury!" Then damages.Add(hp - ChickenHp(0))
        Loop
        Assert.All(damages, Sub(damage) Assert.InRange(damage, 4, 7))
        battle.Dispose()

        ' Ryu (HEROID 1): Haste, Training, Bribe.
        For n As Integer = 0 To 2 : TrainerAbilities(n) = GetTrainerAbilityDescription(1, n + 1) : Next
        ChickenHpEnemy = 1 : FightType = 12
        battle = StartBattle()
        Assert.Equal(91, battle.tmrSpeed1.Interval)
        Click(battle, "lbl1_Click")
        Click(battle, "tmrEnemyDead_Tick")
        Assert.Equal({330, 540}, {ChickenExperience(0), CASH})

        ' Marlee (HEROID 2): Protect's +1 defense takes the enemy's 1% hit chance to none.
        For n As Integer = 0 To 2 : TrainerAbilities(n) = GetTrainerAbilityDescription(2, n + 1) : Next
        ChickenHp(0) = 1000 : ChickenHpEnemy = 100 : ChickenMpEnemy = 0 : ChickenDefense(0) = 4 : ChickenPowerEnemy = -245
        battle = StartBattle()
        For turn As Integer = 1 To 500
            EnemyTurn(battle)
        Next
        Assert.Equal(1000, ChickenHp(0))
        battle.Dispose()
    End Sub

    <Fact>
    Public Sub MedalFightWonByAttackRecordsTheWinPaysAndRaisesTheLevels()
        ChickenHpEnemy = 1 : FightType = 12
        ChickenExperience(0) = 5 : ChickenExperienceNext(0) = 20
        Dim battle As frmBattle = StartBattle()

        Click(battle, "lbl1_Click")
        Assert.True(ChickenHpEnemy <= 0)
        Assert.True(battle.tmrEnemyDead.Enabled)
        Assert.False(battle.tmrSpeed2.Enabled)

        Click(battle, "tmrEnemyDead_Tick")
        Assert.True(battle.IsDisposed)
        Assert.Equal({1, 1, 0, 0}, {WINS, chickenWins(0), LOSSES, FORFIETS})
        ' 300 experience and 450 cash: 305 reaches the thresholds 20 to 300, so rank 2 becomes 13.
        Assert.Equal({305, 450, 13, getExpNext(14), 1}, {ChickenExperience(0), CASH, ChickenRank(0), ChickenExperienceNext(0), CInt(Medals(0))})
        Assert.Equal(50, ChickenHp(0))
    End Sub

    <Fact>
    Public Sub BattleLostToTheEnemysTurnLeavesTheChickenAtExactlyZero()
        ChickenHp(0) = 1 : ChickenWeaponEnemy = 4
        Dim battle As New frmBattle
        CallMember(battle, "frmBattle_Load", battle, EventArgs.Empty)

        For tick As Integer = 1 To 20
            Click(battle, "tmrSpeed2_Tick")
        Next
        Assert.Equal(0, ChickenHp(0))
        Assert.True(battle.tmrHeroDead.Enabled)

        Click(battle, "tmrHeroDead_Tick")
        Assert.True(battle.IsDisposed)
        Assert.Equal({0, 1, 1, 0}, {WINS, LOSSES, chickenLosses(0), FORFIETS})
        Assert.Equal({0, 0}, {ChickenHp(0), CASH})
    End Sub

    <Fact>
    Public Sub ForfeitCountsAndLeavesBothChickensAsTheyWere()
        AnswerMessageBoxes()
        Dim battle As frmBattle = StartBattle()

        Click(battle, "lbl5_Click")
        Assert.True(battle.IsDisposed)
        Assert.Equal({"You have forfeited the match!"}, MessagesShown)
        Assert.Equal({0, 0, 1, 1}, {WINS, LOSSES, FORFIETS, chickenForfeits(0)})
        Assert.Equal({50, 100}, {ChickenHp(0), ChickenHpEnemy})
    End Sub

    <Fact>
    Public Sub TournamentFightRunsByItselfOnAutoBattleAndPaysItsWin()
        ' frmTournamentScreen builds a Crossroads opponent (FightType 0) of a random type and runs
        ' the battle modally; auto battle fights it to its end.
        FightType = 0 : EnableAutoBattle = 1
        ChickenWeapon(0) = 4 : ChickenSpeed(0) = 100 : ChickenRank(0) = 1
        ChickenExperience(0) = 9 : ChickenExperienceNext(0) = 10
        Using screen As New frmTournamentScreen
            CallMember(screen, "doBattle")
        End Using

        Assert.Equal({1, 3, 10, 2, 20}, {WINS, CASH, ChickenExperience(0), ChickenRank(0), ChickenExperienceNext(0)})
        ' The enemy's skills are those of its own type, not of the player's roster slot.
        Assert.Equal({GetChickenAbilityDescription(ChickenTypeEnemy, 4), GetChickenAbilityDescription(ChickenTypeEnemy, 6)}, {ChickenSpecial1Enemy, ChickenSpecial3Enemy})
    End Sub

    <Fact>
    Public Sub WildChickenIsBuiltFromItsOwnTypeAndCapturedUnderItsOwnName()
        ' AREA 1 holds Earth chickens up to rank 4, tame to the player's rank 4 Arctic chicken.
        AREA = 1 : ChickenRank(0) = 4 : ChickenEnemyName = ""
        Using attack As New frmChickenAttack
            CallMember(attack, "frmChickenAttack_Load", attack, EventArgs.Empty)
            Assert.NotEqual("", ChickenEnemyName)
            Click(attack, "lblCapture_Click")
        End Using
        Assert.Equal(3, CInt(ChickenTypeEnemy))
        Assert.Equal({"Bury", "Drain", "Wind"}, {ChickenSpecial1Enemy, ChickenSpecial2Enemy, ChickenSpecial3Enemy})
        Assert.Equal(ChickenEnemyName, ChickenName(1))
    End Sub

    <Fact>
    Public Sub SkillsCostThePointsTheirTextsStateAndWaitForThem()
        ChickenMp(0) = 12
        Dim battle As frmBattle = StartBattle()

        ' Glacier: "Costs 10 skill points", 10-20 damage.
        Click(battle, "lbl3_Click")
        Click(battle, "lbl3_Click")
        Assert.Equal(2, ChickenMp(0))
        Assert.InRange(ChickenHpEnemy, 80, 90)
        Assert.True(battle.tmrSpeed1.Enabled)

        ' Two points left: Glacier is refused and the turn stays; Snow Ball costs the last 2.
        PlayerTurn(battle)
        Dim enemyHp As Integer = ChickenHpEnemy
        Click(battle, "lbl3_Click")
        Click(battle, "lbl3_Click")
        Assert.Equal({2, enemyHp}, {ChickenMp(0), ChickenHpEnemy})
        Assert.Equal("Not enough skill points for Glacier!", battle.txtText.Text)
        Assert.False(battle.tmrSpeed1.Enabled)
        Click(battle, "lbl1_Click")
        Assert.Equal(0, ChickenMp(0))
        Assert.InRange(enemyHp - ChickenHpEnemy, 2, 6)
        battle.Dispose()
    End Sub

    <Fact>
    Public Sub ItemsUseTheOneRuleAndWaitForOneLeft()
        ChickenHp(0) = 10 : ChickenMp(0) = 0 : Items(0) = 1 : Items(7) = 1
        Dim battle As frmBattle = StartBattle()

        ' Seed: +10 health, one fewer, the turn used.
        Click(battle, "lbl4_Click")
        Assert.Equal("Seed 1", battle.lbl1.Text)
        Click(battle, "lbl1_Click")
        Assert.Equal({20, 0}, {ChickenHp(0), Items(0)})
        Assert.True(battle.tmrSpeed1.Enabled)

        ' None left: nothing happens and the turn stays. The next page holds the Red Potion.
        PlayerTurn(battle)
        Click(battle, "lbl4_Click")
        Click(battle, "lbl1_Click")
        Assert.Equal("You do not have any Seed!", battle.txtText.Text)
        Assert.False(battle.tmrSpeed1.Enabled)
        Click(battle, "lbl5_Click")
        Assert.Equal("Red 1", battle.lbl4.Text)
        Click(battle, "lbl4_Click")
        Assert.Equal({50, 30, 0}, {ChickenHp(0), ChickenMp(0), Items(7)})

        ' A Robotic chicken cant use items: the turn stays.
        PlayerTurn(battle)
        ChickenType(0) = 7 : ChickenHp(0) = 10 : Items(0) = 1
        Click(battle, "lbl4_Click")
        Click(battle, "lbl1_Click")
        Assert.Equal("Robotic chickens cant use items!", battle.txtText.Text)
        Assert.Equal({10, 1}, {ChickenHp(0), Items(0)})
        Assert.False(battle.tmrSpeed1.Enabled)
        battle.Dispose()
    End Sub

    <Fact>
    Public Sub ConnectedEachActionSendsWhatTheOtherSidesKeepAliveReads()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Variables.tcpClient = New TcpClient("127.0.0.1", CType(listener.LocalEndpoint, IPEndPoint).Port)
        Dim other As TcpClient = listener.AcceptTcpClient()
        Variables.networkStream = Variables.tcpClient.GetStream() : ISCONNECTED = True : WHOAMI = 0
        Items(0) = 1 : ChickenHp(0) = 30
        If File.Exists(Path.Combine(Application.StartupPath, "server.log")) Then File.Delete(Path.Combine(Application.StartupPath, "server.log"))
        AnswerMessageBoxes()
        Try
            Dim battle As frmBattle = StartBattle()
            Assert.True(battle.tmrKeepAlive.Enabled)
            Click(battle, "lbl1_Click")
            PlayerTurn(battle)
            Click(battle, "lbl4_Click")
            Click(battle, "lbl1_Click")
            Assert.Equal("^Q1^Q2^Q3^Q4^Q5^Q6^Q7^Q8^Q9^Q10^Q11^Q12^Q13^Q14^Q15^Q16^Q17^Q18^Q19^Q20^U1^T1" &
                         "^Q1^Q2^Q3^Q4^Q5^Q6^Q7^Q8^Q9^Q10^Q11^Q12^Q13^Q14^Q15^Q16^Q17^Q18^Q19^Q20^B40^C30^W1", Received(other))

            ' The other side hits for 3 and then forfeits: this side wins.
            other.GetStream().Write(System.Text.Encoding.ASCII.GetBytes("^T3^Z"), 0, 5)
            Threading.Thread.Sleep(200)
            ' The last message of a read is run on the next tick.
            Click(battle, "tmrKeepAlive_Tick")
            Click(battle, "tmrKeepAlive_Tick")
            Assert.Equal({37, 0}, {ChickenHp(0), ChickenHpEnemy})
            Assert.True(battle.tmrEnemyDead.Enabled)
            Click(battle, "tmrEnemyDead_Tick")

            ' A forfeit sends ^Z.
            ChickenHpEnemy = 100
            battle = StartBattle()
            Received(other)
            Click(battle, "lbl5_Click")
            Assert.Equal("^Z", Received(other))

            ' Knocked out by the other side.
            battle = StartBattle()
            other.GetStream().Write(System.Text.Encoding.ASCII.GetBytes("^T99"), 0, 4)
            Threading.Thread.Sleep(200)
            Click(battle, "tmrKeepAlive_Tick")
            Click(battle, "tmrKeepAlive_Tick")
            Click(battle, "tmrHeroDead_Tick")

            ' Each result is in the log the Log viewer shows, naming the opponent.
            Using menu As New frmMultiplayer
                Click(menu, "lblLog_Click")
                For Each line As String In {"Opponent has forfieted the match - YOU WIN!", "Won the match against Joey - YOU WIN!", "Forfeited the match against Joey - YOU LOSE!", "Lost the match against Joey - YOU LOSE!"}
                    Assert.Contains(line, menu.txtLog.Text)
                Next
            End Using
        Finally
            ISCONNECTED = False
            other.Close() : Variables.tcpClient.Close() : listener.Stop()
        End Try
    End Sub

    Private Shared Function Received(ByVal other As TcpClient) As String
        Dim data As String = ""
        Dim buffer(65535) As Byte
        Threading.Thread.Sleep(200)
        Do While other.Available > 0
            data &= System.Text.Encoding.ASCII.GetString(buffer, 0, other.GetStream().Read(buffer, 0, buffer.Length))
        Loop
        Return data
    End Function
End Class

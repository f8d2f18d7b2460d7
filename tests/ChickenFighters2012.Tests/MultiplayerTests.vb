Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Two players on one machine. Each side of the lobby runs in an AppDomain of its own, so each has
''' its own globals (tcpClient, networkStream, WHOAMI...) as two running copies of the game do.
''' </summary>
Public Class MultiplayerTests

    ''' <summary>One copy of the game with its frmServer lobby, driven through the form's own handlers.</summary>
    Public Class Player
        Inherits MarshalByRefObject
        ''' <summary>
        ''' The lobby lives inside this player's AppDomain; the test reaches it only through this
        ''' object's methods.
        ''' </summary>
        Private lobby As frmServer

        Public Sub Open(ByVal who As Byte, ByVal port As String)
            Environment.CurrentDirectory = Application.StartupPath
            AnswerMessageBoxes()
            theIP = "127.0.0.1" : thePORT = port : WHOAMI = who
            lobby = New frmServer
            CallMember(lobby, "frmServer_Load", lobby, EventArgs.Empty)
        End Sub

        Public Function Listening() As Boolean
            ' True once the host's listener socket is bound; the client is opened only after that.
            Return myListener IsNot Nothing AndAlso myListener.Server.IsBound
        End Function

        ''' <summary>Calls a handler of the lobby, e.g. "cmdSend_Click" or "tmrKeepAlive_Tick".</summary>
        Public Sub Press(ByVal handler As String)
            Click(lobby, handler)
        End Sub

        Public Sub Type(ByVal text As String)
            lobby.txtSend.Text = text
        End Sub

        ''' <summary>The text of a lobby control, or a global of the game when no control has that name.</summary>
        Public Function Shown(ByVal name As String) As String
            ' The second argument True makes Find search nested controls too.
            Dim found As Control() = lobby.Controls.Find(name, True)
            If found.Length > 0 Then Return found(0).Text
            ' Otherwise a public shared field of the game's Variables module, read by reflection
            ' and turned into a string.
            Return CStr(GetType(frmServer).Assembly.GetType("Chicken_Fighters_2012.Variables").GetField(name).GetValue(Nothing))
        End Function

        Public Sub Send(ByVal data As String)
            ' Sends raw text through the game's sendData, so protocol messages such as "^B57" go
            ' out without a control.
            sendData(data)
        End Sub

        Public Function StreamOpen() As Boolean
            ' NetworkStream.CanRead turns False once the stream is closed, so False shows the
            ' connection was shut.
            Return Variables.networkStream.CanRead
        End Function

        Public Function Messages() As String
            ' Joined into one string with "|" so the test can search all messages with Contains.
            Return String.Join("|", MessagesShown)
        End Function
    End Class

    Private Shared Function StartPlayer(ByVal name As String) As Player
        ' Each call makes a new AppDomain based in the output folder so it can load the test and
        ' game assemblies, with its own fresh copy of the game's shared globals.
        Dim domain As AppDomain = AppDomain.CreateDomain(name, Nothing, New AppDomainSetup With {.ApplicationBase = Application.StartupPath})
        ' Player derives from MarshalByRefObject, so the unwrapped object is a proxy whose calls
        ' run inside the new domain.
        Return CType(domain.CreateInstanceAndUnwrap(GetType(Player).Assembly.FullName, GetType(Player).FullName), Player)
    End Function

    Private Shared Function FreePort() As String
        ' Port 0 lets the system pick a free port; the probe is stopped at once so the lobby can
        ' bind that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port.ToString
        probe.Stop()
    End Function

    ''' <summary>Runs the lobby's receive timer until the condition holds (10 s at most).</summary>
    Private Shared Sub TickUntil(ByVal side As Player, ByVal done As Func(Of Boolean))
        ' Sleeps 20 ms between checks and runs one receive tick each time; the assert fails once
        ' 10 seconds have passed.
        Dim deadline As Date = Now.AddSeconds(10)
        Do Until done()
            Assert.True(Now < deadline, "timed out waiting on the other player")
            Threading.Thread.Sleep(20)
            side.Press("tmrKeepAlive_Tick")
        Loop
    End Sub

    <Fact>
    Public Sub HostAndClientConnectChatSeeChoicesAndDisconnectWithTheLogShowingIt()
        Dim logFile As String = Path.Combine(Application.StartupPath, "server.log")
        ' Removed first so the log read at the end holds only lines from this run.
        If File.Exists(logFile) Then File.Delete(logFile)
        Dim port As String = FreePort()

        Dim host As Player = StartPlayer("host")
        Dim client As Player = StartPlayer("client")
        host.Open(1, port)
        Dim deadline As Date = Now.AddSeconds(10)
        ' The client opens only after the host is bound; otherwise its connect would find no
        ' server.
        Do Until host.Listening()
            Assert.True(Now < deadline) : Threading.Thread.Sleep(20)
        Loop
        client.Open(2, port)
        ' The client's status is set during its own load, while the host needs receive ticks
        ' before it shows the client.
        Assert.Equal("Connected to Server.....", client.Shown("lblStatus"))
        TickUntil(host, Function() host.Shown("lblStatus") = "Connected to Client.....")

        client.Type("hello host")
        client.Press("cmdSend_Click")
        TickUntil(host, Function() host.Shown("txtChatBox").Contains("They Said:  hello host"))
        host.Type("hi client")
        host.Press("cmdSend_Click")
        TickUntil(client, Function() client.Shown("txtChatBox").Contains("They Said:  hi client"))

        ' The host's trainer arrow picks Ryu for its own battle and shows him on the client.
        host.Press("picTileArrowRight5_Click")
        ' HEROID and HERONAME are not controls, so Shown reads them from the host domain's
        ' globals.
        Assert.Equal("1", host.Shown("HEROID"))
        Assert.Equal("Ryu", host.Shown("HERONAME"))
        ' The client sees the host's HEROID 1 as its PictureEnemy.
        TickUntil(client, Function() client.Shown("PictureEnemy") = "1")
        client.Press("picTileArrowRight_Click")
        TickUntil(host, Function() host.Shown("ChickenTypeEnemy") = "1")
        ' "^B" carries the enemy HP: 57 sent by the host becomes the client's ChickenHpEnemy.
        host.Send("^B57")
        TickUntil(client, Function() client.Shown("ChickenHpEnemy") = "57")
        ' A message cut in two by the reads is still read whole.
        host.Send("^B1")
        ' The pause lets "^B1" arrive before the tick, so the first read sees only part of the
        ' message; after "23^C5" the HP reads 123, not 1, and the MP reads 5.
        Threading.Thread.Sleep(100)
        client.Press("tmrKeepAlive_Tick")
        host.Send("23^C5")
        TickUntil(client, Function() client.Shown("ChickenMpEnemy") = "5")
        Assert.Equal("123", client.Shown("ChickenHpEnemy"))

        ' Leaving closes the client's own connection and tells the host with "^Z".
        client.Press("lblCancel_Click")
        Assert.False(client.StreamOpen())
        TickUntil(host, Function() host.Messages().Contains("Disconnected..."))
        ' After the "^Z" the host also stops listening.
        Assert.False(host.Listening())

        Using menu As New frmMultiplayer
            Click(menu, "lblLog_Click")
            ' Each expected line carries the port from FreePort, so lines written by runs on other
            ' ports cannot match.
            For Each line As String In {"Running Server at 127.0.0.1:" & port, "Connected to Server at 127.0.0.1:" & port, "Connected to Client at", "Disconnected from 127.0.0.1:" & port}
                Assert.Contains(line, menu.txtLog.Text)
            Next
            Assert.DoesNotContain("Running Server", File.ReadAllText(logFile))
            Click(menu, "lblClear_Click")
            ' lblClear deletes server.log.
            Assert.False(File.Exists(logFile))
        End Using
    End Sub

    <Fact>
    Public Sub AClientFindingNoServerIsToldSoAndTheLobbyCloses()
        Environment.CurrentDirectory = Application.StartupPath
        AnswerMessageBoxes()
        ' FreePort returns a port that was just released, so nothing listens there and the connect
        ' fails; ISCONNECTED starts False so the last assert shows the failure left it unset.
        theIP = "127.0.0.1" : thePORT = FreePort() : WHOAMI = 2 : ISCONNECTED = False
        Using lobby As New frmServer
            ' ShowDialog returns only once the lobby closes, so reaching the asserts shows the
            ' lobby closed itself after the failure message.
            lobby.ShowDialog()
        End Using
        Assert.Contains(MessagesShown, Function(m) m.StartsWith("Could not connect to the server."))
        Assert.False(ISCONNECTED)
    End Sub

    <Fact>
    Public Sub LoadASavedChickenPicksItFromTheSaveAndTheHostKeepsItsRole()
        Environment.CurrentDirectory = Application.StartupPath
        AnswerMessageBoxes()
        Dim saveIni As String = Path.Combine(Application.StartupPath, "Configuration", "save.ini")
        ' save.ini is read first and written back in Finally, and the slot 10 files are deleted
        ' there, so the Configuration and Save folders end as they began.
        Dim oldIni As String = File.ReadAllText(saveIni)
        CLEARMEMORY()
        HERONAME = "Nina" : HEROID = 3
        ChickenName(0) = "Pecky" : ChickenRank(0) = 5 : ChickenName(1) = "Clucky" : ChickenRank(1) = 9 : ChickenType(1) = 5
        Using saver As New frmGame
            ' SAVENUMBER is private, so reflection sets slot 10 before SAVE_GAME writes Nina and
            ' both chickens there.
            saver.GetType().GetField("SAVENUMBER", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(saver, CByte(10))
            CallMember(saver, "SAVE_GAME")
        End Using
        ' The globals are blanked after saving so Nina and Clucky can come back only from the
        ' save; WHOAMI 1 makes this side the host.
        HERONAME = "" : HEROID = 0 : WHOAMI = 1 : CHICKENSELECTED = 0

        ' Two timers: the second one still runs while the first waits inside the loaded game's picker.
        Dim loaded As Boolean
        Dim driver As EventHandler = Sub()
                                         For Each openForm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             ' loaded makes the game form get slot 10 and DOSLOT
                                             ' only once, although both timers tick over it.
                                             If TypeOf openForm Is frmGame AndAlso Not loaded Then
                                                 loaded = True
                                                 openForm.GetType().GetField("SAVENUMBER", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(openForm, CByte(10))
                                                 CallMember(openForm, "DOSLOT")
                                             ElseIf TypeOf openForm Is frmChickenStatus Then
                                                 ' One right arrow from the first chicken selects
                                                 ' Clucky in slot 1, and OK accepts it.
                                                 Click(openForm, "picTileArrowRight_Click")
                                                 Click(openForm, "lblOk_Click")
                                             End If
                                         Next
                                     End Sub
        Dim timers As Timer() = {New Timer With {.Interval = 100}, New Timer With {.Interval = 150}}
        Try
            Using lobby As New frmServer
                For Each t As Timer In timers : AddHandler t.Tick, driver : t.Start() : Next
                ' The handler shows the load picker and returns only after the timers have
                ' answered it, so the label check follows the whole load.
                CallMember(lobby, "lblLoadAChicken_LinkClicked", lobby, Nothing)
                Assert.Equal("Do not use saved chicken", lobby.lblLoadAChicken.Text)
            End Using
        Finally
            For Each t As Timer In timers : t.Dispose() : Next
            File.WriteAllText(saveIni, oldIni)
            For Each saved As String In Directory.GetFiles(Path.Combine(Application.StartupPath, "Save"), "Game.sv10*") : File.Delete(saved) : Next
        End Try
        ' CHICKENSELECTED 1 and HERONAME Nina come from the save, while WHOAMI stays 1 as set
        ' before loading.
        Assert.Equal(1, CHICKENSELECTED)
        Assert.Equal("Clucky", ChickenName(CHICKENSELECTED))
        Assert.Equal("Nina", HERONAME)
        Assert.Equal(1, WHOAMI)
    End Sub
End Class

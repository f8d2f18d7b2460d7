' Runs a two-player lobby over one TCP connection before a battle. When WHOAMI is 1 it listens on
' a background thread; otherwise it connects to the given address. Each local choice is shown,
' sent as "^" plus one code character plus a value, and then locks the controls until tmrDisable's
' next tick. tmrKeepAlive reads incoming messages and switches on the code character to copy the
' peer's choices and the enemy stats. Once both players accept, the server's start builds both
' chickens, exchanges their stats and runs a countdown that opens frmBattle at zero.
Imports System.Net
Imports System.Net.Sockets

Public Class frmServer

    ''' <summary>
    ''' Arena number, kept in 1 to 22 by the arena arrows and by the range check on received "2"
    ''' messages; it also selects the file Graphics/Backgrounds/&lt;n&gt;.bmp.
    ''' </summary>
    Private ARENA As Integer = 1
    ''' <summary>
    ''' Local trainer index, kept in 0 to 6 by its arrows and copied into HEROID.
    ''' </summary>
    Private TRAINER As Integer
    ''' <summary>
    ''' Local chicken type index, kept in 0 to 7 by its arrows and used as the image index and by
    ''' makeChicken.
    ''' </summary>
    Private CHICKEN As Integer
    ' A read can end inside a message, so its last message waits here for the next tick.
    Private lastMessage As String = ""

    '*** This is for the connect thread
    Public Sub doConnect()
        ' The listener runs on its own thread because AcceptTcpClient blocks until a client
        ' arrives, and the UI thread must keep running tmrKeepAlive meanwhile.
        Dim connectThread As System.Threading.Thread
        Dim connects As ConnectThread = New ConnectThread
        connectThread = New System.Threading.Thread(AddressOf connects.connect_me)
        connectThread.Start()
    End Sub
    '*** For the background connection above.
    Public Class ConnectThread

        ''' <summary>
        ''' Runs on the background thread and fills the shared theIP, thePORT, myListener, tcpClient
        ''' and networkStream state for tmrKeepAlive to use.
        ''' </summary>
        Public Sub connect_me()
            ' Any failure here, such as a bad address or a port already in use, jumps to Done and
            ' ends the thread with ISCONNECTED still False, so the form stays in its waiting
            ' state.
            On Error GoTo Done

            setServerLog("Running Server at " + theIP.ToString + ":" + thePORT.ToString)

            Dim hostAddress As IPAddress = IPAddress.Parse(theIP)

            myListener = New TcpListener(hostAddress, thePORT)

            myListener.Start()

            ' Blocks until exactly one client connects; no further clients are accepted.
            tcpClient = myListener.AcceptTcpClient

            PlayConnectionSound()

            networkStream = tcpClient.GetStream()

            ' Set only after networkStream is assigned, because tmrKeepAlive checks this flag
            ' before it touches the stream.
            ISCONNECTED = True

Done:
        End Sub
    End Class ' End Thread Class

    Private Sub frmServer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These styles take effect only when UpdateStyles runs below.
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.CacheText, True)

        UpdateStyles()

        ISCONNECTED = False

        ' Controls stay locked until a connection enables them: the client enables them in its own
        ' branch below, and the server does so when the client's "A" message arrives.
        DisableEverything()

        Panel1.BackgroundImage = New Bitmap("background.jpg")
        picTileArrowLeft.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowLeft3.Image = GraphicsForm.picTileArrowLeft.Image
        picTileArrowLeft5.Image = GraphicsForm.picTileArrowLeft.Image
        ' The picture boxes share the panel's background, so their transparent areas match it.
        picChicken.BackgroundImage = Panel1.BackgroundImage
        picChicken2.BackgroundImage = Panel1.BackgroundImage
        picTrainer.BackgroundImage = Panel1.BackgroundImage
        picTrainer2.BackgroundImage = Panel1.BackgroundImage
        picBattleArena.BackgroundImage = Panel1.BackgroundImage
        picTileArrowRight.Image = GraphicsForm.picTileArrowRight.Image
        picTileArrowRight3.Image = GraphicsForm.picTileArrowRight.Image
        picTileArrowRight5.Image = GraphicsForm.picTileArrowRight.Image
        picBattleArena.Image = New Bitmap("Graphics/Backgrounds/1.bmp")
        picChicken.Image = GraphicsForm.ImageChicken.Images(0)
        picChicken2.Image = GraphicsForm.ImageChicken.Images(0)
        picTrainer.Image = GraphicsForm.ImageHeroFaces.Images(0)
        HEROID = 0
        HERONAME = "Frank"
        picTrainer2.Image = GraphicsForm.ImageHeroFaces.Images(0)

        ' Setting these indexes can raise the SelectedIndexChanged handlers, which send a value
        ' and start tmrDisable.
        cboRank.SelectedIndex = 0
        cboItems.SelectedIndex = 0
        cboType.SelectedIndex = 0
        cboEquipment.SelectedIndex = 0

        ' This cancels any tmrDisable start caused by the index changes above, so the controls
        ' stay disabled until the connection enables them.
        tmrDisable.Enabled = False

        If WHOAMI = 1 Then 'Player as Server

            Call doConnect()
            tmrKeepAlive.Enabled = True
            lblStatus.Text = "Waiting for Client to connect....."

        Else 'Player connecting to other Client

            Try

                ' The TcpClient constructor connects synchronously, so a refused or unreachable
                ' peer raises an exception here.
                tcpClient = New TcpClient(theIP, thePORT)

                setServerLog("Connected to Server at " + theIP.ToString + ":" + thePORT.ToString)

            Catch ex As Exception
                MsgBox("Could not connect to the server.  Check to make sure the IP address and Port are correct.  Also ensure the person you are connecting to does not have a firewall blocking your connection.")
                Close()
                Exit Sub
            End Try

            lblStatus.Text = "Connected to Server....."

            ISCONNECTED = True

            PlayConnectionSound()

            tmrKeepAlive.Enabled = True

            Call EnableEverything()

            networkStream = tcpClient.GetStream()

            ' Tells the server that a client has joined; the server handles it in the "A" case of
            ' tmrKeepAlive_Tick and enables its controls.
            sendData("^A")

        End If


    End Sub

    '*** This gets rid of the flickering game screen
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' ORs one more bit into the extended window style so that the existing bits are kept.
            cp.ExStyle = cp.ExStyle Or 33554432
            Return cp
        End Get

    End Property

    ''' <summary>
    ''' Steps the arena down with wraparound: from 1 it goes to 0 and then becomes 22.
    ''' </summary>
    Private Sub picTileArrowRight3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight3.Click

        PlayClickSound()

        ARENA = ARENA - 1

        If ARENA = 0 Then ARENA = 22

        picBattleArena.Image = New Bitmap("Graphics/Backgrounds/" + ARENA.ToString + ".bmp")

        ' The peer applies the number only if it is between 1 and 22.
        sendData("^2" + ARENA.ToString)

        ' Every setting change locks the controls and starts tmrDisable, which unlocks them on its
        ' next tick and so limits how fast messages are sent.
        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub


    ''' <summary>
    ''' Steps the arena up with wraparound: from 22 it goes to 23 and then becomes 1.
    ''' </summary>
    Private Sub picTileArrowLeft3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft3.Click

        PlayClickSound()

        ARENA = ARENA + 1

        If ARENA = 23 Then ARENA = 1

        picBattleArena.Image = New Bitmap("Graphics/Backgrounds/" + ARENA.ToString + ".bmp")

        sendData("^2" + ARENA.ToString)

        Call DisableEverything()
        tmrDisable.Enabled = True
    End Sub

    Private Sub picTileArrowLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft.Click

        PlayClickSound()

        CHICKEN = CHICKEN - 1

        ' Wraps through the eight chicken images 0 to 7: from 0 it goes to -1 and then becomes 7.
        If CHICKEN = -1 Then CHICKEN = 7

        picChicken.Image = GraphicsForm.ImageChicken.Images(CHICKEN)

        sendData("^3" + CHICKEN.ToString)

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    Private Sub picTileArrowRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight.Click

        PlayClickSound()

        CHICKEN = CHICKEN + 1

        ' From 7 it goes to 8 and then wraps back to 0.
        If CHICKEN = 8 Then CHICKEN = 0

        picChicken.Image = GraphicsForm.ImageChicken.Images(CHICKEN)

        sendData("^3" + CHICKEN.ToString)

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    Private Sub picTileArrowRight5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowRight5.Click

        PlayClickSound()

        TRAINER = TRAINER + 1

        ' Seven trainers, 0 to 6; from 6 it goes to 7 and then wraps to 0.
        If TRAINER = 7 Then TRAINER = 0

        HEROID = TRAINER
        ' Choose is 1-based, so TRAINER 0 takes the first name; the order matches the Select Case
        ' in picTileArrowLeft5_Click.
        HERONAME = Choose(TRAINER + 1, "Frank", "Ryu", "Marlee", "Nina", "Jo", "Paula", "Kan")

        picTrainer.Image = GraphicsForm.ImageHeroFaces.Images(TRAINER)

        sendData("^4" + TRAINER.ToString)

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    Private Sub picTileArrowLeft5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTileArrowLeft5.Click

        PlayClickSound()

        TRAINER = TRAINER - 1

        ' From 0 it goes to -1 and then wraps to 6.
        If TRAINER = -1 Then TRAINER = 6

        HEROID = TRAINER

        Select Case TRAINER

            Case 0
                HERONAME = "Frank"
            Case 1
                HERONAME = "Ryu"
            Case 2
                HERONAME = "Marlee"
            Case 3
                HERONAME = "Nina"
            Case 4
                HERONAME = "Jo"
            Case 5
                HERONAME = "Paula"
            Case 6
                HERONAME = "Kan"

        End Select

        picTrainer.Image = GraphicsForm.ImageHeroFaces.Images(TRAINER)

        sendData("^4" + TRAINER.ToString)

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    ''' <summary>
    ''' Polls the connection on every tick, splits the received text into messages and acts on each
    ''' message by its first character.
    ''' </summary>
    Private Sub tmrKeepAlive_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrKeepAlive.Tick

        If Not ISCONNECTED Then Exit Sub

        ' If the stream can no longer read or write, the peer is treated as gone and the form is
        ' closed.
        If networkStream.CanRead = False OrElse networkStream.CanWrite = False Then

            Call disconnectClient()

            Dispose()
            Exit Sub

        End If

        ' Skips the read when no new bytes have arrived and no partial message is waiting from the
        ' last tick.
        If networkStream.DataAvailable = False AndAlso lastMessage = "" Then Exit Sub

        Dim sc() As String = receiveMessages(lastMessage)

        Dim loop1 As Integer
        Dim index As Integer

        ' Each message is "^" plus a code character plus a payload, so sc(loop1) holds the code in
        ' character 1 and the value after it; element 0 is not read.
        For loop1 = 1 To sc.Length - 1

          ' A malformed number in one message raises InvalidCastException or OverflowException,
          ' which is caught below so only that message is dropped.
          Try

            Select Case Mid(sc(loop1), 1, 1)


                Case "0"

                    If CInt(Mid(sc(loop1), 2)) = 1 Then
                        ' Changing the box raises chkForceLoad_CheckedChanged, which sends the
                        ' same value back; the peer already holds that value, so no further change
                        ' event fires and the echo stops there.
                        chkForceLoad.CheckState = CheckState.Checked
                    Else
                        chkForceLoad.CheckState = CheckState.Unchecked
                    End If


                Case "1"

                    txtChatBox.Text += "They Said:  " + Mid(sc(loop1), 2)
                    txtChatBox.Text += vbCrLf
                    txtChatBox.SelectionStart = txtChatBox.Text.Length
                    txtChatBox.SelectionLength = 0
                    txtChatBox.ScrollToCaret()

                Case "2"

                    index = CInt(Mid(sc(loop1), 2))
                    ' Out-of-range arena numbers are ignored, so a bad value cannot build a
                    ' missing file path.
                    If index >= 1 AndAlso index <= 22 Then
                        ARENA = index
                        picBattleArena.Image = New Bitmap("Graphics/Backgrounds/" + ARENA.ToString + ".bmp")
                    End If


                Case "3"

                    ' CByte raises OverflowException for values outside 0 to 255, and the Count
                    ' check then keeps the index inside the image list.
                    index = CByte(Mid(sc(loop1), 2))
                    If index < GraphicsForm.ImageChicken.Images.Count Then
                        ChickenTypeEnemy = CByte(index)
                        picChicken2.Image = GraphicsForm.ImageChicken.Images(ChickenTypeEnemy)
                    End If


                Case "4"

                    index = CByte(Mid(sc(loop1), 2))
                    If index < GraphicsForm.ImageHeroFaces.Images.Count Then
                        PictureEnemy = CByte(index)
                        picTrainer2.Image = GraphicsForm.ImageHeroFaces.Images(PictureEnemy)
                    End If


                Case "5"

                    index = CInt(Mid(sc(loop1), 2))
                    ' Like the check boxes, setting the index fires this combo's
                    ' SelectedIndexChanged, which echoes the value once and briefly locks the
                    ' controls.
                    If index >= 0 AndAlso index < cboType.Items.Count Then cboType.SelectedIndex = index


                Case "6"

                    index = CInt(Mid(sc(loop1), 2))
                    If index >= 0 AndAlso index < cboRank.Items.Count Then cboRank.SelectedIndex = index


                Case "7"

                    index = CInt(Mid(sc(loop1), 2))
                    If index >= 0 AndAlso index < cboItems.Items.Count Then cboItems.SelectedIndex = index


                Case "8"

                    index = CInt(Mid(sc(loop1), 2))
                    If index >= 0 AndAlso index < cboEquipment.Items.Count Then cboEquipment.SelectedIndex = index


                Case "9"

                    ' Mirrors the peer's accept state into chkAccept2, which has no change handler
                    ' here, so nothing is sent back.
                    If CInt(Mid(sc(loop1), 2)) = 1 Then
                        chkAccept2.CheckState = CheckState.Checked
                    Else
                        chkAccept2.CheckState = CheckState.Unchecked
                    End If

                    ' Only the listening side (WHOAMI 1) gets the start label, and only when both
                    ' players have accepted.
                    If chkAccept1.CheckState = CheckState.Checked AndAlso chkAccept2.CheckState = CheckState.Checked AndAlso WHOAMI = 1 Then
                        lblStart.Visible = True
                    End If

                Case "A"

                    lblStatus.Text = "Connected to Client....."

                    setServerLog("Connected to Client at " + theIP.ToString + ":" + thePORT.ToString)

                    ' Server side: the client's "^A" is the first sign that the connection is
                    ' usable, so this is where its controls are unlocked.
                    EnableEverything()


                ' Cases B to P fill the enemy globals from the stats sent by the peer's
                ' makeChicken.
                Case "B"

                    ChickenHpEnemy = CInt(Mid(sc(loop1), 2))

                Case "C"

                    ChickenMpEnemy = CInt(Mid(sc(loop1), 2))

                Case "D"

                    ChickenPowerEnemy = CInt(Mid(sc(loop1), 2))

                Case "E"

                    ChickenDefenseEnemy = CInt(Mid(sc(loop1), 2))

                Case "F"

                    ChickenSpeedEnemy = CInt(Mid(sc(loop1), 2))

                Case "G"

                    ' Holds the peer's HERONAME, because makeChicken sends the trainer name under
                    ' "G".
                    EnemyName = Mid(sc(loop1), 2)

                Case "H"

                    ChickenWeaponEnemy = CByte(Mid(sc(loop1), 2))

                Case "I"

                    ChickenArmorEnemy = CByte(Mid(sc(loop1), 2))

                Case "J"

                    ChickenHelmetEnemy = CByte(Mid(sc(loop1), 2))

                Case "K"

                    ' The peer's ChickenSpecial4, 5 and 6 arrive under K, L and M and are stored
                    ' as enemy specials 1, 2 and 3.
                    ChickenSpecial1Enemy = Mid(sc(loop1), 2)

                Case "L"

                    ChickenSpecial2Enemy = Mid(sc(loop1), 2)

                Case "M"

                    ChickenSpecial3Enemy = Mid(sc(loop1), 2)

                Case "N"

                    ChickenRankEnemy = CInt(Mid(sc(loop1), 2))

                Case "O"

                    ChickenHpMaxEnemy = CInt(Mid(sc(loop1), 2))

                Case "P"

                    ChickenMpMaxEnemy = CInt(Mid(sc(loop1), 2))

                Case "Q"

                    ChickenSpeedTickEnemy = CByte(Mid(sc(loop1), 2))
                Case "R"

                    ' The client receives this when the server presses start, so both sides build
                    ' and send their chickens.
                    makeChicken()

                Case "S" 'All options decided, now start countdown

                    lblStatus.Text = "The game will begin in " & Mid(sc(loop1), 2) & " seconds..."

                    ' Bounces the countdown back one lower. For example, receiving "S0" shows 0
                    ' seconds, sends "^S-1" and starts the battle below; receiving "S-1" only
                    ' sends "^S-2".
                    sendData("^S" + CInt(Mid(sc(loop1), 2) - 1).ToString)

                    ' makeChicken on each side sends "S0", so each player reaches zero on the
                    ' first countdown message it receives from the other.
                    If Convert.ToInt32(Mid(sc(loop1), 2)) = 0 Then 'GO

                        OLDSONG = SONG 'Change to new song
                        SONG = RAND(5, 11)

                        doMusic(SONG)

                        ' The arena chosen in this lobby becomes the battle background.
                        BATTLEARENA = ARENA '0 is Custom Arena

                        ' Timer ticks still run while a modal dialog is open, so this timer is
                        ' stopped to keep this handler from reading the shared stream during the
                        ' battle.
                        tmrKeepAlive.Enabled = False

                        Dim frm As New frmBattle
                        frm.ShowDialog()
                        frm.Dispose()

                        ' The lobby's connection ends after each battle, which also disposes this
                        ' form.
                        disconnectClient()

                        SONG = 20

                        doMusic(SONG) 'Change back to game song

                    End If

                Case "X"

                    If CInt(Mid(sc(loop1), 2)) = 1 Then
                        chkOption.CheckState = CheckState.Checked
                    Else
                        chkOption.CheckState = CheckState.Unchecked
                    End If

                Case "Y"

                    If CInt(Mid(sc(loop1), 2)) = 1 Then
                        chkForceTaunt.CheckState = CheckState.Checked
                    Else
                        chkForceTaunt.CheckState = CheckState.Unchecked
                    End If

                Case "Z"

                    ' The peer sent "^Z" from lblCancel_Click; passing 1 shows the disconnect
                    ' message box.
                    disconnectClient(1)

            End Select

          Catch ex As InvalidCastException
          Catch ex As OverflowException
          End Try

        Next loop1

    End Sub

    Private Sub tmrDisable_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDisable.Tick
        ' Acts as a one-shot delay: the timer switches itself off so controls unlock once per
        ' change.
        tmrDisable.Enabled = False
        Call EnableEverything()
    End Sub

    ''' <summary>
    ''' Locks every control that sends a message, so only one change goes out per tmrDisable
    ''' interval.
    ''' </summary>
    Private Sub DisableEverything()


        cmdSend.Enabled = False
        cboType.Enabled = False
        cboItems.Enabled = False
        cboEquipment.Enabled = False
        cboRank.Enabled = False
        picTileArrowRight.Visible = False
        picTileArrowLeft.Visible = False
        picTileArrowRight5.Visible = False
        picTileArrowLeft5.Visible = False
        picTileArrowRight3.Visible = False
        picTileArrowLeft3.Visible = False
        chkAccept1.Enabled = False
        lblLoadAChicken.Enabled = False
        chkForceLoad.Enabled = False
        chkOption.Enabled = False
        chkForceTaunt.Enabled = False

    End Sub

    Private Sub EnableEverything()

        cmdSend.Enabled = True

        ' The chat button and the accept box always return, so a player can talk and can take back
        ' the accept.
        chkAccept1.Enabled = True



        ' While this side has accepted, its settings stay frozen until the accept is cleared.
        If chkAccept1.CheckState = CheckState.Checked Then
            Exit Sub
        End If

        cboType.Enabled = True
        cboItems.Enabled = True
        cboEquipment.Enabled = True
        cboRank.Enabled = True
        lblLoadAChicken.Enabled = True

        ' The chicken and trainer arrows come back only when no saved chicken is in use, because a
        ' saved chicken fixes both.
        If lblLoadAChicken.Text = "Load a saved chicken" Then
            picTileArrowRight.Visible = True
            picTileArrowLeft.Visible = True
            picTileArrowRight5.Visible = True
            picTileArrowLeft5.Visible = True
        End If

        picTileArrowRight3.Visible = True
        picTileArrowLeft3.Visible = True
        chkForceLoad.Enabled = True
        chkOption.Enabled = True
        chkForceTaunt.Enabled = True


    End Sub


    ''' <summary>
    ''' Sends a chat line as message "1", which the peer's "1" case appends to its chat box.
    ''' </summary>
    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click

        If txtSend.Text = "" Then Exit Sub

        PlayClickSound()

        ' "^" starts a message, so it is left out of the line sent.
        sendData("^1" + txtSend.Text.Replace("^", ""))

        ' The local echo shows the text as typed, including any "^" removed from the copy that was
        ' sent.
        txtChatBox.Text += "You said:  " + txtSend.Text + vbCrLf

        txtSend.Text = ""

        txtChatBox.SelectionStart = txtChatBox.Text.Length
        txtChatBox.SelectionLength = 0
        txtChatBox.ScrollToCaret()

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    ''' <summary>
    ''' When connected, asks for confirmation and sends "^Z" so the peer closes its side too;
    ''' disconnectClient disposes the form either way.
    ''' </summary>
    Private Sub lblCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCancel.Click

        If ISCONNECTED = True Then
            Dim getAnswer As Integer
            getAnswer = MsgBox("You are currently connected, are you sure you wish to disconnect and close?", MsgBoxStyle.OkCancel)
            If getAnswer = MsgBoxResult.Cancel Then Exit Sub
            sendData("^Z")
        End If

        disconnectClient()

    End Sub

    Private Sub frmServer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Enter sends chat only while cmdSend is enabled, so the same tmrDisable lock applies to
        ' keyboard sends.
        If e.KeyCode = Keys.Enter AndAlso txtSend.Focused AndAlso cmdSend.Enabled = True Then

            If txtSend.Text = "" Then Exit Sub

            PlayClickSound()

            sendData("^1" + txtSend.Text.Replace("^", ""))

            txtChatBox.Text += "You said:  " + txtSend.Text + vbCrLf

            txtSend.Text = ""

            txtChatBox.SelectionStart = txtChatBox.Text.Length
            txtChatBox.SelectionLength = 0
            txtChatBox.ScrollToCaret()

            Call DisableEverything()
            tmrDisable.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Toggles between random and saved chicken; the link text itself records which mode is active
    ''' and is checked by EnableEverything, chkAccept1_CheckedChanged and makeChicken.
    ''' </summary>
    Private Sub lblLoadAChicken_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblLoadAChicken.LinkClicked

        If lblLoadAChicken.Text = "Do not use saved chicken" Then
            lblLoadAChicken.Text = "Load a saved chicken"
            picTileArrowRight.Visible = True
            picTileArrowLeft.Visible = True
            picTileArrowRight5.Visible = True
            picTileArrowLeft5.Visible = True
        Else
            ' DOSAVE is cleared first, so only a True written while frmGame is open counts as a
            ' chosen chicken.
            DOSAVE = False
            USEDABILITY = 5
            Dim frm As New frmGame

            frm.ShowDialog()
            frm.Dispose()

            If DOSAVE = True Then
                lblLoadAChicken.Text = "Do not use saved chicken"
                picTileArrowRight.Visible = False
                picTileArrowLeft.Visible = False
                picTileArrowRight5.Visible = False
                picTileArrowLeft5.Visible = False
                ' Shows the saved chicken's trainer and type and sends both to the peer under the
                ' same "3" and "4" codes that the arrows use.
                picTrainer.Image = GraphicsForm.ImageHeroFaces.Images(HEROID)
                picChicken.Image = GraphicsForm.ImageChicken.Images(ChickenType(CHICKENSELECTED))
                sendData("^3" + ChickenType(CHICKENSELECTED).ToString)
                sendData("^4" + HEROID.ToString)
                Call DisableEverything()
                tmrDisable.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sends the new index as message "5"; the peer applies it only if that index exists in its own
    ''' list.
    ''' </summary>
    Private Sub cboType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged

        sendData("^5" + cboType.SelectedIndex.ToString)

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    Private Sub cboRank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRank.SelectedIndexChanged

        sendData("^6" + cboRank.SelectedIndex.ToString)

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    Private Sub cboItems_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboItems.SelectedIndexChanged

        sendData("^7" + cboItems.SelectedIndex.ToString)

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    Private Sub cboEquipment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipment.SelectedIndexChanged

        sendData("^8" + cboEquipment.SelectedIndex.ToString) 'Equipment

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    Private Sub chkAccept1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAccept1.CheckedChanged

        ' When the peer requires a saved chicken and none is loaded, the accept is undone; setting
        ' Unchecked re-enters this handler, which sends "^90".
        If chkForceLoad.CheckState = CheckState.Checked AndAlso chkAccept1.CheckState = CheckState.Checked AndAlso lblLoadAChicken.Text = "Load a saved chicken" Then
            MsgBox("You must choose a saved chicken according to the game settings.")
            chkAccept1.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        If chkAccept1.CheckState = CheckState.Checked Then

            ' This side's accept is sent as "91" or "90", which the peer shows in its chkAccept2.
            sendData("^91")
            If chkAccept1.CheckState = CheckState.Checked AndAlso chkAccept2.CheckState = CheckState.Checked AndAlso WHOAMI = 1 Then
                lblStart.Visible = True
            End If
        Else
            sendData("^90")
        End If


        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub


    ''' <summary>
    ''' Server-only start: "^R" makes the client run its own makeChicken while this side runs
    ''' makeChicken locally.
    ''' </summary>
    Private Sub lblStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStart.Click
        Call DisableEverything()

        sendData("^R")

        makeChicken()

        lblStart.Visible = False
    End Sub

    ''' <summary>
    ''' Closes the connection and the form; showMsg 1 adds a message box.
    ''' </summary>
    Private Sub disconnectClient(Optional ByVal showMsg As Byte = 0)

        ' Any failure during shutdown, such as an object not yet created, jumps to Done, which
        ' still disposes the form.
        On Error GoTo Done

        ' Cleared first so tmrKeepAlive stops using the stream before it is closed.
        ISCONNECTED = False

        ' Only the listening side owns myListener.
        If WHOAMI = 1 Then myListener.Stop()

        networkStream.Close()

        tcpClient.Close()

        If showMsg = 1 Then MsgBox("Disconnected...")

        setServerLog("Disconnected from " + theIP.ToString + ":" + thePORT.ToString)

        Dispose()

Done:

        Dispose()

    End Sub

    ''' <summary>
    ''' Builds the local chicken in slot 0 when no saved chicken is used, then sends the stats of
    ''' CHICKENSELECTED and the first countdown message.
    ''' </summary>
    Private Sub makeChicken()
        Call PlayConnectionSound()

        DisableEverything()
        chkAccept1.Enabled = False

        If lblLoadAChicken.Text = "Load a saved chicken" Then

            CHICKENSELECTED = 0

            ChickenName(0) = getRandomChickenName()
            ChickenType(0) = CHICKEN
            ' Rank is five times the combo position: index 0 gives 5, index 2 gives 15.
            ChickenRank(0) = (cboRank.SelectedIndex + 1) * 5
            TrainerAbilities(0) = GetTrainerAbilityDescription(HEROID, 1)
            TrainerAbilities(1) = GetTrainerAbilityDescription(HEROID, 2)
            TrainerAbilities(2) = GetTrainerAbilityDescription(HEROID, 3)
            ChickenSpecial1(0) = GetChickenAbilityDescription(CHICKEN, 1)
            ChickenSpecial2(0) = GetChickenAbilityDescription(CHICKEN, 2)
            ChickenSpecial3(0) = GetChickenAbilityDescription(CHICKEN, 3)
            ChickenSpecial4(0) = GetChickenAbilityDescription(CHICKEN, 4)
            ChickenSpecial5(0) = GetChickenAbilityDescription(CHICKEN, 5)
            ChickenSpecial6(0) = GetChickenAbilityDescription(CHICKEN, 6)

            Call setMinHeroStats(CHICKEN, 0)

            Dim loop1 As Integer
            ' Adds one level of growth per rank above 1, between the min and max stat calls: rank
            ' 5 adds four increments to each stat.
            For loop1 = 1 To ChickenRank(0) - 1
                ChickenPower(0) += getChickenStats(CHICKEN, 2)
                ChickenHpMax(0) += getChickenStats(CHICKEN, 0)
                ChickenMpMax(0) += getChickenStats(CHICKEN, 1)
                ChickenDefense(0) += getChickenStats(CHICKEN, 4)
                ChickenSpeed(0) += getChickenStats(CHICKEN, 3)
            Next loop1

            Call setMaxHeroStats(CHICKEN, 0)

            ChickenHp(0) = ChickenHpMax(0)
            ChickenMp(0) = ChickenMpMax(0)
            ChickenWeapon(0) = cboEquipment.SelectedIndex
            ChickenArmor(0) = cboEquipment.SelectedIndex
            ChickenHelmet(0) = cboEquipment.SelectedIndex
            ' Each of the three item counts is three times the combo index, so index 2 gives 6 of
            ' each.
            Items(0) = cboItems.SelectedIndex * 3
            Items(1) = cboItems.SelectedIndex * 3
            Items(2) = cboItems.SelectedIndex * 3

        End If

        ' With the option checked, the picked equipment and items also replace a saved chicken's
        ' own ones.
        If chkOption.CheckState = CheckState.Checked Then 'Use options picked

            ChickenWeapon(0) = cboEquipment.SelectedIndex
            ChickenArmor(0) = cboEquipment.SelectedIndex
            ChickenHelmet(0) = cboEquipment.SelectedIndex
            Items(0) = cboItems.SelectedIndex * 3
            Items(1) = cboItems.SelectedIndex * 3
            Items(2) = cboItems.SelectedIndex * 3

        End If


        ' These messages fill the peer's enemy globals through cases B to P.
        sendData("^B" + ChickenHp(CHICKENSELECTED).ToString)
        sendData("^C" + ChickenMp(CHICKENSELECTED).ToString)
        sendData("^D" + ChickenPower(CHICKENSELECTED).ToString)
        sendData("^E" + ChickenDefense(CHICKENSELECTED).ToString)
        sendData("^F" + ChickenSpeed(CHICKENSELECTED).ToString)
        sendData("^G" + HERONAME)
        sendData("^H" + ChickenWeapon(CHICKENSELECTED).ToString)
        sendData("^I" + ChickenArmor(CHICKENSELECTED).ToString)
        sendData("^J" + ChickenHelmet(CHICKENSELECTED).ToString)
        sendData("^K" + ChickenSpecial4(CHICKENSELECTED).ToString)
        sendData("^L" + ChickenSpecial5(CHICKENSELECTED).ToString)
        sendData("^M" + ChickenSpecial6(CHICKENSELECTED).ToString)
        sendData("^N" + ChickenRank(CHICKENSELECTED).ToString)
        sendData("^O" + ChickenHpMax(CHICKENSELECTED).ToString)
        sendData("^P" + ChickenMpMax(CHICKENSELECTED).ToString)

        chkAccept1.Enabled = False

        ' Starts the countdown on the peer; see the "S" case in tmrKeepAlive_Tick.
        sendData("^S0")
        lblStatus.Text = "Sending data and waiting for confirmation..."

        lblStart.Visible = False


    End Sub

    ''' <summary>
    ''' Sends "01" or "00"; the peer mirrors it, and chkAccept1_CheckedChanged checks it before it
    ''' allows an accept.
    ''' </summary>
    Private Sub chkForceLoad_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkForceLoad.CheckedChanged

        If chkForceLoad.CheckState = CheckState.Checked Then
            sendData("^01")
        Else
            sendData("^00")
        End If

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    ''' <summary>
    ''' Sends the equipment-and-items override flag as "X1" or "X0"; makeChicken reads the mirrored
    ''' box.
    ''' </summary>
    Private Sub chkOption_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOption.CheckedChanged

        If chkOption.CheckState = CheckState.Checked Then
            sendData("^X1")
        Else
            sendData("^X0")
        End If

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

    ''' <summary>
    ''' Sends the box state as "Y1" or "Y0"; the peer's "Y" case mirrors it.
    ''' </summary>
    Private Sub chkForceTaunt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkForceTaunt.CheckedChanged

        If chkForceTaunt.CheckState = CheckState.Checked Then
            sendData("^Y1")
        Else
            sendData("^Y0")
        End If

        Call DisableEverything()
        tmrDisable.Enabled = True

    End Sub

End Class

' Presents the multiplayer menu: choose to host or join, set the address and port, or view and
' clear the server log. On load it turns on double-buffered painting, sets the port to 8000 and
' fills the connect box with the machine's first resolved address, falling back to loopback. The
' text boxes write straight into the shared globals theIP and thePORT. WHOAMI is set to 1 or 2
' before frmServer is shown modally.
Imports Microsoft.DirectX.AudioVideoPlayback

Imports System.Net
Public Class frmMultiplayer

    Private Sub frmMultiplayer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)

        Me.UpdateStyles()

        Panel1.BackgroundImage = New Bitmap("background.jpg")

        thePORT = "8000"

        ' Any failure from here on jumps to L0, including an empty address list making
        ' addresses(0) throw.
        On Error GoTo L0

        'recommended way to get IP address

        Dim HostEntry As IPHostEntry = Dns.GetHostEntry(Environment.MachineName)
        Dim addresses() As IPAddress
        addresses = HostEntry.AddressList

        theIP = addresses(0).ToString()
        Me.txtConnectIP.Text = theIP

        Exit Sub


L0:

        MsgBox("Unable to find an IP address for your machine.  This indicates you are not connected to the Internet or do not have an IP address to use for multiplayer.")
        ' Only the global falls back; the text box keeps whatever text it already had.
        theIP = "127.0.0.1"

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            CreateParams = MyBase.CreateParams
            ' Ors an extra bit into the base extended style, so the existing style bits are kept.
            CreateParams.ExStyle = CreateParams.ExStyle Or &H2000000
            Return CreateParams
        End Get
    End Property

    Private Sub txtConnectIP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConnectIP.TextChanged

        ' Runs on every keystroke, so theIP always mirrors the box, with no validation.
        theIP = Me.txtConnectIP.Text

    End Sub

    Private Sub txtPort_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPort.TextChanged

        thePORT = Me.txtPort.Text

    End Sub

    Private Sub lblCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCancel.Click

        PlayClickSound()

        Me.Dispose()

    End Sub

    Private Sub lblServer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblServer.Click

        PlayClickSound()

        ' Both buttons open the same frmServer form; only this WHOAMI value differs between them.
        WHOAMI = 1

        Dim ff As New frmServer
        ff.ShowDialog()
        ff.Dispose()

    End Sub

    Private Sub lblClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClient.Click

        PlayClickSound()

        WHOAMI = 2

        Dim ff As New frmServer
        ff.ShowDialog()
        ff.Dispose()

    End Sub

    Private Sub lblLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLog.Click

        PlayClickSound()

        Me.frameLog.Left = 16
        Me.frameLog.Top = 16
        Me.frameLog.Visible = True

        GETPATH()
        ' The name is appended to whatever GETPATH left in FILENAME, so GETPATH must run first.
        FILENAME &= "server.log"

        If System.IO.File.Exists(FILENAME) Then
            ' The log is decrypted into a .bak copy. The reader is closed before that copy is
            ' deleted.
            Decrypt(FILENAME, FILENAME & ".bak")

            Dim theReader As New System.IO.StreamReader(FILENAME & ".bak")
            Me.txtLog.Text = theReader.ReadToEnd

            theReader.Close()

            System.IO.File.Delete(FILENAME & ".bak")
        End If

    End Sub

    Private Sub lblClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClose.Click

        Me.frameLog.Visible = False

    End Sub

    Private Sub lblClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClear.Click

        GETPATH()
        FILENAME &= "server.log"

        ' File.Delete does not throw when the log is already missing.
        System.IO.File.Delete(FILENAME)

        Me.txtLog.Text = "Log File Empty"

    End Sub
End Class

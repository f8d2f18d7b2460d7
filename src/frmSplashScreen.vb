Public Class frmSplashScreen
    Dim ClsClip As New Clipping

    Private Sub frmSplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every form loads its pictures by a path relative to the game's own folder.
        Environment.CurrentDirectory = Application.StartupPath
        ' This is some new code that creates
        ' transparent forms. It's cool, huh?
        ClsClip.ScanBitmap("splash.bmp")
        Apply(ClsClip, Me)

        ' Display the splash screen (under Mono a form shows only once it is made visible again
        ' and its messages are handled)
        Me.Visible = False
        Me.Visible = True
        Application.DoEvents()
        ' Refresh paints the form now, because Sleep blocks the UI thread and the splash would not
        ' be drawn during the wait.
        Me.Refresh()

        ' wait .75 SECONDS
        System.Threading.Thread.Sleep(750)

        ' Check to see if the configuration file exists
        GETPATH()

        FILENAME = FILENAME & "Configuration\config.ini"

        Dim fi1 As System.IO.FileInfo
        fi1 = New System.IO.FileInfo(FILENAME)

        ' The defaults are written only when the file is missing, so settings a player has already
        ' saved are never replaced.
        If fi1.Exists = False Then
            CreateConfigINI()
        End If

        LoadConfig()
        LoadTaunts()

        GETPATH()
        FILENAME = FILENAME & "Sounds\snd1.wav"

        playTheSound(FILENAME)

        ' wait .75 SECONDS
        System.Threading.Thread.Sleep(750)

        Me.Close()

    End Sub

    Private Sub Apply(ByVal clpClipping As Clipping, ByVal frmform As Form)
        clpClipping.ApplyScannedBitmapSize(frmform)
        clpClipping.ApplyScannedBitmap(frmform.BackgroundImage)
        clpClipping.ApplyScannedBitmapRegion(frmform.Region)
    End Sub

    Private Sub CreateConfigINI()
        Dim objWriter As System.IO.StreamWriter

        On Error GoTo kill

        GETPATH()
        FILENAME = FILENAME & "Configuration\config.ini"

        ' CreateText overwrites any existing file, and it fails if the Configuration folder does
        ' not exist.
        objWriter = System.IO.File.CreateText(FILENAME)

        ' NOTE: EACH SECTION STARTS WITH A [HEADER] LINE, WHICH LoadConfig SKIPS.
        '       THE ORDER OF THE LINES IS IMPORTANT!
        objWriter.WriteLine("[KEYS]")
        ' These are Windows key codes: the arrow keys, then Enter, Escape and Space.
        objWriter.WriteLine("39")           ' Right
        objWriter.WriteLine("37")           ' Left
        objWriter.WriteLine("38")           ' Up
        objWriter.WriteLine("40")           ' Down
        objWriter.WriteLine("13")           ' Select
        objWriter.WriteLine("27")           ' Cancel
        objWriter.WriteLine("32")           ' Action

        objWriter.WriteLine("[BACKTILE]")
        objWriter.WriteLine("0")

        objWriter.WriteLine("[FORECOLOR]")
        objWriter.WriteLine("0")
        objWriter.WriteLine("0")
        objWriter.WriteLine("0")

        objWriter.WriteLine("[BACKCOLOR]")
        objWriter.WriteLine("255")
        objWriter.WriteLine("255")
        objWriter.WriteLine("255")


        ' Enable music?
        objWriter.WriteLine("[MIDI]")
        objWriter.WriteLine("1")

        objWriter.WriteLine("[SOUND]")
        objWriter.WriteLine("1")

        ' Enable wallpaper?
        objWriter.WriteLine("[WALLPAPER]")
        objWriter.WriteLine("1")

        objWriter.Close()
        Exit Sub

        ' Handles OnError codes
kill:
        ' objWriter is still Nothing if CreateText itself failed, so it is closed only when it was
        ' opened.
        If objWriter IsNot Nothing Then objWriter.Close()
        MsgBox("An error has occured creating the configuration file in function CreateConfigINI() in frmSplashScreen!  The exact error was:  " + Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "An error has occured!")
    End Sub
End Class

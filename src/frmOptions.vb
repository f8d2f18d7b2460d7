''' <summary>
''' Provides the options dialog, which edits global settings held in Variables: movement and command
''' keys, wallpaper tile, music, sound, wallpaper drawing and the dialog's fore/back colors. Load
''' copies each Variables value into a control, and the OK label copies the controls back, closes
''' the form and rewrites config.ini. Each key combo item carries a number between braces, and that
''' text is the value compared with or stored into the key variables. The color scrollbars and text
''' boxes drive each other: a scroll writes its text box, and the text handler clamps the value,
''' moves the scrollbar back and repaints the sample label.
''' </summary>
Public Class frmOptions

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before the paint styles are
    ''' applied.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        ' UserPaint with AllPaintingInWmPaint and DoubleBuffer makes the form paint in a single
        ' buffered pass, and UpdateStyles applies the flags at once.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer, True)
        Me.UpdateStyles()

    End Sub

    ''' <summary>
    ''' Load repeats the style setup with OptimizedDoubleBuffer and CacheText, then fills every
    ''' control from Variables; nothing is written back until OK.
    ''' </summary>
    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()

        ' The path is relative, so background.jpg is looked up in the current working directory,
        ' and a missing file throws during Load.
        Panel1.BackgroundImage = New Bitmap("background.jpg")

        ' cnt is shared by all seven selection loops below.
        Dim cnt As Integer

        'Set the keys
        For cnt = 0 To cboRight.Items.Count - 1
            cboRight.SelectedIndex = cnt
            ' Each pass selects item cnt, then compares the digits between braces with the key
            ' value as text. For an item "Ab {12}", InStr gives 4 for "{" and 7 for "}", so Mid
            ' starts at 5 with length 7-4-1=2 and yields "12". Exit For leaves the match selected.
            ' With no match the last item stays selected, and an item without braces gives Mid a
            ' negative length, which throws.
            If Variables.KeyMoveRIGHT.ToString = Mid$(cboRight.SelectedItem.ToString, InStr(cboRight.SelectedItem.ToString, "{") + 1, InStr(cboRight.SelectedItem.ToString, "}") - InStr(cboRight.SelectedItem.ToString, "{") - 1) Then
                Exit For
            End If
        Next
        ' The same brace matching for the left key, and likewise for the loops that follow.
        For cnt = 0 To cboLeft.Items.Count - 1
            cboLeft.SelectedIndex = cnt
            If Variables.KeyMoveLEFT.ToString = Mid$(cboLeft.SelectedItem.ToString, InStr(cboLeft.SelectedItem.ToString, "{") + 1, InStr(cboLeft.SelectedItem.ToString, "}") - InStr(cboLeft.SelectedItem.ToString, "{") - 1) Then
                Exit For
            End If
        Next
        For cnt = 0 To cboUp.Items.Count - 1
            cboUp.SelectedIndex = cnt
            If Variables.KeyMoveUP.ToString = Mid$(cboUp.SelectedItem.ToString, InStr(cboUp.SelectedItem.ToString, "{") + 1, InStr(cboUp.SelectedItem.ToString, "}") - InStr(cboUp.SelectedItem.ToString, "{") - 1) Then
                Exit For
            End If
        Next
        For cnt = 0 To cboDown.Items.Count - 1
            cboDown.SelectedIndex = cnt
            If Variables.KeyMoveDOWN.ToString = Mid$(cboDown.SelectedItem.ToString, InStr(cboDown.SelectedItem.ToString, "{") + 1, InStr(cboDown.SelectedItem.ToString, "}") - InStr(cboDown.SelectedItem.ToString, "{") - 1) Then
                Exit For
            End If
        Next
        For cnt = 0 To cboSelect.Items.Count - 1
            cboSelect.SelectedIndex = cnt
            If Variables.KeySELECT.ToString = Mid$(cboSelect.SelectedItem.ToString, InStr(cboSelect.SelectedItem.ToString, "{") + 1, InStr(cboSelect.SelectedItem.ToString, "}") - InStr(cboSelect.SelectedItem.ToString, "{") - 1) Then
                Exit For
            End If
        Next
        For cnt = 0 To cboAction.Items.Count - 1
            cboAction.SelectedIndex = cnt
            If Variables.KeyACTION.ToString = Mid$(cboAction.SelectedItem.ToString, InStr(cboAction.SelectedItem.ToString, "{") + 1, InStr(cboAction.SelectedItem.ToString, "}") - InStr(cboAction.SelectedItem.ToString, "{") - 1) Then
                Exit For
            End If
        Next
        ' The cancel loop runs last, and as with the others an empty combo leaves it without a
        ' selection.
        For cnt = 0 To cboCancel.Items.Count - 1
            cboCancel.SelectedIndex = cnt
            If Variables.KeyCANCEL.ToString = Mid$(cboCancel.SelectedItem.ToString, InStr(cboCancel.SelectedItem.ToString, "{") + 1, InStr(cboCancel.SelectedItem.ToString, "}") - InStr(cboCancel.SelectedItem.ToString, "{") - 1) Then
                Exit For
            End If
        Next

        'Loads an image into backdrop of panel
        GETPATH()
        ' The wallpaper path is built by appending to whatever FILENAME holds after GETPATH, so
        ' TilePaper 3 gives a name ending in Graphics\Wallpaper\W3.JPG.
        Variables.FILENAME = Variables.FILENAME & "Graphics\Wallpaper\W" & Variables.TilePaper.ToString & ".JPG"
        ' Image.FromFile keeps the file open until the image is disposed, which is why the scroll
        ' handler disposes the old image first.
        imgTilePaper.Image = Drawing.Image.FromFile(Variables.FILENAME.Replace("\", "/"))
        ' Setting Value in code raises no Scroll event, so the image loaded above is not loaded
        ' again. TilePaper must lie within the scrollbar's range.
        scrollSelectTile.Value = CInt(Variables.TilePaper)

        'Set music on or off
        If Variables.EnableMidi = 1 Then chkMusic.CheckState = CheckState.Checked Else chkMusic.CheckState = CheckState.Unchecked
        'Set sound on or off
        If Variables.EnableSound = 1 Then chkSound.CheckState = CheckState.Checked Else chkSound.CheckState = CheckState.Unchecked
        'Set wallpaper on or off
        If Variables.EnableWallpaper = 1 Then chkDrawWallpaper.CheckState = CheckState.Checked Else chkDrawWallpaper.CheckState = CheckState.Unchecked

        'SET FORE/BACK COLOR dialog
        Me.txtForeRed.Text = Variables.DialogColor(0).ToString
        ' Changing each Text raises its TextChanged handler, which moves the matching scrollbar
        ' and repaints the sample, so the scrollbars end up matching DialogColor.
        Me.txtForeGreen.Text = Variables.DialogColor(1).ToString
        Me.txtForeBlue.Text = Variables.DialogColor(2).ToString
        Me.txtBackRed.Text = Variables.DialogColor(3).ToString
        Me.txtBackGreen.Text = Variables.DialogColor(4).ToString
        Me.txtBackBlue.Text = Variables.DialogColor(5).ToString

    End Sub

    ''' <summary>
    ''' ExStyle &amp;H2000000 is WS_EX_COMPOSITED, which has Windows paint the form and all of its
    ''' children together in one double-buffered pass, reducing child-control flicker.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim p As CreateParams = MyBase.CreateParams
            p.ExStyle = p.ExStyle Or &H2000000

            Return p

        End Get
    End Property

    ''' <summary>
    ''' Label14 closes the dialog without copying anything back, so Variables and config.ini keep
    ''' their earlier values.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

        'Click sound and close frmOptions
        PlayClickSound()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' The path uses e.NewValue because the scrollbar's Value may not yet hold the new position
    ''' while Scroll runs.
    ''' </summary>
    Private Sub scrollSelectTile_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollSelectTile.Scroll

        'Click sound
        PlayClickSound()

        'Display new image in imgTilePaper
        GETPATH()
        Variables.FILENAME = Variables.FILENAME & "Graphics\Wallpaper\W" & e.NewValue.ToString & ".JPG"
        ' Disposing the previous image releases its file and memory. This relies on Load having
        ' already put an image in the box.
        imgTilePaper.Image.Dispose()
        imgTilePaper.Image = Drawing.Image.FromFile(Variables.FILENAME.Replace("\", "/"))

    End Sub

    ''' <summary>
    ''' The order matters: controls are read into Variables, the form is disposed, and then the file
    ''' is written from Variables alone.
    ''' </summary>
    Private Sub lblOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOK.Click

        'Click sound
        PlayClickSound()

        ' CheckState casts to 0 for Unchecked and 1 for Checked. An Indeterminate state (2) is not
        ' 1, so it stops the music.
        Variables.EnableMidi = CByte(chkMusic.CheckState)
        If Variables.EnableMidi = 1 Then doMusic(Variables.SONG) Else noMusic()

        Variables.EnableSound = CByte(chkSound.CheckState)
        ' CByte throws OverflowException for a value outside 0 to 255, so the scrollbars must stay
        ' within that range.
        Variables.TilePaper = CByte(scrollSelectTile.Value)
        Variables.EnableWallpaper = CByte(chkDrawWallpaper.CheckState)
        ' Colors come from the scrollbars, not the text boxes; the TextChanged handlers keep the
        ' two in step.
        Variables.DialogColor(0) = CByte(scrollForeRed.Value)
        Variables.DialogColor(1) = CByte(scrollForeGreen.Value)
        Variables.DialogColor(2) = CByte(scrollForeBlue.Value)
        Variables.DialogColor(3) = CByte(scrollBackRed.Value)
        Variables.DialogColor(4) = CByte(scrollBackGreen.Value)
        Variables.DialogColor(5) = CByte(scrollBackBlue.Value)


        'Set the keys
        Variables.KeyMoveRIGHT = Convert.ToInt32(Mid$(cboRight.SelectedItem.ToString, InStr(cboRight.SelectedItem.ToString, "{") + 1, InStr(cboRight.SelectedItem.ToString, "}") - InStr(cboRight.SelectedItem.ToString, "{") - 1))
        Variables.KeyMoveLEFT = Convert.ToInt32(Mid$(cboLeft.SelectedItem.ToString, InStr(cboLeft.SelectedItem.ToString, "{") + 1, InStr(cboLeft.SelectedItem.ToString, "}") - InStr(cboLeft.SelectedItem.ToString, "{") - 1))
        Variables.KeyMoveUP = Convert.ToInt32(Mid$(cboUp.SelectedItem.ToString, InStr(cboUp.SelectedItem.ToString, "{") + 1, InStr(cboUp.SelectedItem.ToString, "}") - InStr(cboUp.SelectedItem.ToString, "{") - 1))
        Variables.KeyMoveDOWN = Convert.ToInt32(Mid$(cboDown.SelectedItem.ToString, InStr(cboDown.SelectedItem.ToString, "{") + 1, InStr(cboDown.SelectedItem.ToString, "}") - InStr(cboDown.SelectedItem.ToString, "{") - 1))
        Variables.KeySELECT = Convert.ToInt32(Mid$(cboSelect.SelectedItem.ToString, InStr(cboSelect.SelectedItem.ToString, "{") + 1, InStr(cboSelect.SelectedItem.ToString, "}") - InStr(cboSelect.SelectedItem.ToString, "{") - 1))
        Variables.KeyACTION = Convert.ToInt32(Mid$(cboAction.SelectedItem.ToString, InStr(cboAction.SelectedItem.ToString, "{") + 1, InStr(cboAction.SelectedItem.ToString, "}") - InStr(cboAction.SelectedItem.ToString, "{") - 1))
        Variables.KeyCANCEL = Convert.ToInt32(Mid$(cboCancel.SelectedItem.ToString, InStr(cboCancel.SelectedItem.ToString, "{") + 1, InStr(cboCancel.SelectedItem.ToString, "}") - InStr(cboCancel.SelectedItem.ToString, "{") - 1))

        'Close frmOptions once every control has been read
        Me.Dispose()

        'Rewrite CONFIGURATION FILE
        'DO NOT MODIFY THIS FILE SINCE IT WILL BE RE-WRITTEN ANYWAY
        'AND YOUR SAVE GAME WILL BE LOST EVER AGAIN!
        Dim CreateConfig As System.IO.StreamWriter
        ' The handler covers only the file writing from here on; failures in the key parsing above
        ' are not caught by it. The rest of the method still runs after Dispose because it uses
        ' only Variables.
        On Error GoTo ErrHandle
        GETPATH()
        Variables.FILENAME = Variables.FILENAME & "Configuration\config.ini"
        ' CreateText replaces any existing config.ini. The Configuration folder must already
        ' exist, or the error branch runs.
        CreateConfig = System.IO.File.CreateText(Variables.FILENAME)

        'Keys
        CreateConfig.WriteLine("[KEYS]")
        ' The file stores right, left, up, down, select, cancel and then action, so cancel comes
        ' before action, unlike the assignments above. Any reader of this file must follow this
        ' order.
        CreateConfig.WriteLine(Variables.KeyMoveRIGHT)
        CreateConfig.WriteLine(Variables.KeyMoveLEFT)
        CreateConfig.WriteLine(Variables.KeyMoveUP)
        CreateConfig.WriteLine(Variables.KeyMoveDOWN)
        CreateConfig.WriteLine(Variables.KeySELECT)
        CreateConfig.WriteLine(Variables.KeyCANCEL)
        CreateConfig.WriteLine(Variables.KeyACTION)

        'Save back-ground tile
        CreateConfig.WriteLine("[BACKTILE]")
        ' CInt writes the byte as a plain number under its section header.
        CreateConfig.WriteLine(CInt(Variables.TilePaper))

        'Set form color
        CreateConfig.WriteLine("[FORECOLOR]")
        CreateConfig.WriteLine(CInt(Variables.DialogColor(0)))
        CreateConfig.WriteLine(CInt(Variables.DialogColor(1)))
        CreateConfig.WriteLine(CInt(Variables.DialogColor(2)))
        CreateConfig.WriteLine("[BACKCOLOR]")
        CreateConfig.WriteLine(CInt(Variables.DialogColor(3)))
        CreateConfig.WriteLine(CInt(Variables.DialogColor(4)))
        CreateConfig.WriteLine(CInt(Variables.DialogColor(5)))

        'Turn on music 0 or 1
        CreateConfig.WriteLine("[MIDI]")
        CreateConfig.WriteLine(CInt(Variables.EnableMidi))

        'Turn on sound 0 or 1
        CreateConfig.WriteLine("[SOUND]")
        CreateConfig.WriteLine(CInt(Variables.EnableSound))

        'Turn on wallpaper 0 or 1
        CreateConfig.WriteLine("[WALLPAPER]")
        CreateConfig.WriteLine(CInt(Variables.EnableWallpaper))

        ' Close flushes the writer, and Exit Sub keeps the normal path from falling into
        ' ErrHandle.
        CreateConfig.Close()
        Exit Sub

ErrHandle:
        ' CreateConfig is still Nothing if CreateText itself failed, so it is closed only when it
        ' was opened.
        If CreateConfig IsNot Nothing Then
            CreateConfig.Close()
        End If
        MsgBox("An error has occured creating the configuration file in function CreateConfigINI() in frmSplashScreen!  The exact error was:  " & Err.Description, vbCritical, "An error has occured!")

    End Sub

    ''' <summary>
    ''' The text is trimmed, then reset to "0" if it is non-numeric or is a single non-digit
    ''' character, then clamped to 0 to 255. Each reassignment raises this handler again, and the
    ''' nested call meets valid text and returns. For example, "300" becomes "255", "abc" becomes
    ''' "0", and "12.7" stays as typed while CInt moves the scrollbar to 13. Both sample colors are
    ''' redrawn so either group's change shows at once.
    ''' </summary>
    Private Sub txtForeRed_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtForeRed.TextChanged
        txtForeRed.Text = Trim(txtForeRed.Text)
        If Not IsNumeric(txtForeRed.Text) Then
            txtForeRed.Text = "0"
        End If
        If txtForeRed.Text Like "[!0-9]" Then
            txtForeRed.Text = "0"
        End If
        If CInt(txtForeRed.Text) > 255 Then txtForeRed.Text = "255" 'Keep at 255 MAX
        If CInt(txtForeRed.Text) < 0 Then txtForeRed.Text = "0" 'Keep at 0 MIN

        scrollForeRed.Value = CInt(txtForeRed.Text)
        lblSampleColor.ForeColor = Color.FromArgb(scrollForeRed.Value, scrollForeGreen.Value, scrollForeBlue.Value)
        lblSampleColor.BackColor = Color.FromArgb(scrollBackRed.Value, scrollBackGreen.Value, scrollBackBlue.Value)
    End Sub

    ''' <summary>
    ''' Same validation and sync as red, for the foreground green channel.
    ''' </summary>
    Private Sub txtForeGreen_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtForeGreen.TextChanged
        txtForeGreen.Text = Trim(txtForeGreen.Text)
        If Not IsNumeric(txtForeGreen.Text) Then
            txtForeGreen.Text = "0"
        End If
        If txtForeGreen.Text Like "[!0-9]" Then
            txtForeGreen.Text = "0"
        End If
        If CInt(txtForeGreen.Text) > 255 Then txtForeGreen.Text = "255" 'Keep at 255 MAX
        If CInt(txtForeGreen.Text) < 0 Then txtForeGreen.Text = "0" 'Keep at 0 MIN

        scrollForeGreen.Value = CInt(txtForeGreen.Text)
        lblSampleColor.ForeColor = Color.FromArgb(scrollForeRed.Value, scrollForeGreen.Value, scrollForeBlue.Value)
        lblSampleColor.BackColor = Color.FromArgb(scrollBackRed.Value, scrollBackGreen.Value, scrollBackBlue.Value)
    End Sub

    ''' <summary>
    ''' Same validation and sync, for foreground blue.
    ''' </summary>
    Private Sub txtForeBlue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtForeBlue.TextChanged
        txtForeBlue.Text = Trim(txtForeBlue.Text)
        If Not IsNumeric(txtForeBlue.Text) Then
            txtForeBlue.Text = "0"
        End If
        If txtForeBlue.Text Like "[!0-9]" Then
            txtForeBlue.Text = "0"
        End If
        If CInt(txtForeBlue.Text) > 255 Then txtForeBlue.Text = "255" 'Keep at 255 MAX
        If CInt(txtForeBlue.Text) < 0 Then txtForeBlue.Text = "0" 'Keep at 0 MIN

        scrollForeBlue.Value = CInt(txtForeBlue.Text)
        lblSampleColor.ForeColor = Color.FromArgb(scrollForeRed.Value, scrollForeGreen.Value, scrollForeBlue.Value)
        lblSampleColor.BackColor = Color.FromArgb(scrollBackRed.Value, scrollBackGreen.Value, scrollBackBlue.Value)
    End Sub

    ''' <summary>
    ''' Same validation and sync, for background red.
    ''' </summary>
    Private Sub txtBackRed_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBackRed.TextChanged
        txtBackRed.Text = Trim(txtBackRed.Text)
        If Not IsNumeric(txtBackRed.Text) Then
            txtBackRed.Text = "0"
        End If
        If txtBackRed.Text Like "[!0-9]" Then
            txtBackRed.Text = "0"
        End If
        If CInt(txtBackRed.Text) > 255 Then txtBackRed.Text = "255" 'Keep at 255 MAX
        If CInt(txtBackRed.Text) < 0 Then txtBackRed.Text = "0" 'Keep at 0 MIN

        scrollBackRed.Value = CInt(txtBackRed.Text)
        lblSampleColor.ForeColor = Color.FromArgb(scrollForeRed.Value, scrollForeGreen.Value, scrollForeBlue.Value)
        lblSampleColor.BackColor = Color.FromArgb(scrollBackRed.Value, scrollBackGreen.Value, scrollBackBlue.Value)
    End Sub

    ''' <summary>
    ''' Same validation and sync, for background green.
    ''' </summary>
    Private Sub txtBackGreen_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBackGreen.TextChanged
        txtBackGreen.Text = Trim(txtBackGreen.Text)
        If Not IsNumeric(txtBackGreen.Text) Then
            txtBackGreen.Text = "0"
        End If
        If txtBackGreen.Text Like "[!0-9]" Then
            txtBackGreen.Text = "0"
        End If
        If CInt(txtBackGreen.Text) > 255 Then txtBackGreen.Text = "255" 'Keep at 255 MAX
        If CInt(txtBackGreen.Text) < 0 Then txtBackGreen.Text = "0" 'Keep at 0 MIN

        scrollBackGreen.Value = CInt(txtBackGreen.Text)
        lblSampleColor.ForeColor = Color.FromArgb(scrollForeRed.Value, scrollForeGreen.Value, scrollForeBlue.Value)
        lblSampleColor.BackColor = Color.FromArgb(scrollBackRed.Value, scrollBackGreen.Value, scrollBackBlue.Value)
    End Sub

    ''' <summary>
    ''' Same validation and sync, for background blue.
    ''' </summary>
    Private Sub txtBackBlue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBackBlue.TextChanged
        txtBackBlue.Text = Trim(txtBackBlue.Text)
        If Not IsNumeric(txtBackBlue.Text) Then
            txtBackBlue.Text = "0"
        End If
        If txtBackBlue.Text Like "[!0-9]" Then
            txtBackBlue.Text = "0"
        End If
        If CInt(txtBackBlue.Text) > 255 Then txtBackBlue.Text = "255" 'Keep at 255 MAX
        If CInt(txtBackBlue.Text) < 0 Then txtBackBlue.Text = "0" 'Keep at 0 MIN

        scrollBackBlue.Value = CInt(txtBackBlue.Text)
        lblSampleColor.ForeColor = Color.FromArgb(scrollForeRed.Value, scrollForeGreen.Value, scrollForeBlue.Value)
        lblSampleColor.BackColor = Color.FromArgb(scrollBackRed.Value, scrollBackGreen.Value, scrollBackBlue.Value)
    End Sub

    ''' <summary>
    ''' Writing the text box starts its TextChanged handler, which validates the value, sets the
    ''' scrollbar and repaints the sample; the other scroll handlers below work the same way.
    ''' </summary>
    Private Sub scrollBackBlue_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollBackBlue.Scroll
        txtBackBlue.Text = e.NewValue.ToString
    End Sub

    ''' <summary>
    ''' Forwards foreground green to its text box.
    ''' </summary>
    Private Sub scrollForeGreen_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollForeGreen.Scroll
        txtForeGreen.Text = e.NewValue.ToString
    End Sub

    ''' <summary>
    ''' Forwards background red to its text box.
    ''' </summary>
    Private Sub scrollBackRed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollBackRed.Scroll
        txtBackRed.Text = e.NewValue.ToString
    End Sub

    ''' <summary>
    ''' Forwards foreground blue to its text box.
    ''' </summary>
    Private Sub scrollForeBlue_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollForeBlue.Scroll
        txtForeBlue.Text = e.NewValue.ToString
    End Sub

    ''' <summary>
    ''' Forwards background green to its text box.
    ''' </summary>
    Private Sub scrollBackGreen_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollBackGreen.Scroll
        txtBackGreen.Text = e.NewValue.ToString
    End Sub

    ''' <summary>
    ''' Forwards foreground red to its text box.
    ''' </summary>
    Private Sub scrollForeRed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollForeRed.Scroll
        txtForeRed.Text = e.NewValue.ToString
    End Sub

    ''' <summary>
    ''' Defaults only change the controls: black text on white and tile 0, with music, sound and
    ''' wallpaper on. Nothing reaches Variables or config.ini until OK is clicked.
    ''' </summary>
    Private Sub lblDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaults.Click

        'Click sound
        PlayClickSound()

        'Set the default form-color and scrollbars
        scrollForeRed.Value = 0
        ' The scrollbars are set directly here, and the text assignments that follow set them
        ' again through TextChanged and redraw the sample.
        scrollForeBlue.Value = 0
        scrollForeGreen.Value = 0
        scrollBackRed.Value = 255
        scrollBackBlue.Value = 255
        scrollBackGreen.Value = 255
        ' Setting Value raises no Scroll event, so the tile preview is reloaded explicitly below.
        scrollSelectTile.Value = 0

        'Set the default form-color and text-color
        txtForeRed.Text = "0"
        txtForeBlue.Text = "0"
        txtForeGreen.Text = "0"
        txtBackRed.Text = "255"
        txtBackBlue.Text = "255"
        txtBackGreen.Text = "255"

        'Default the music, sound, and wallpaper back
        chkMusic.CheckState = CheckState.Checked
        chkSound.CheckState = CheckState.Checked
        chkDrawWallpaper.CheckState = CheckState.Checked

        'Loads an image into backdrop of panel
        GETPATH()
        ' The default tile file is W0.JPG, matching scrollSelectTile.Value = 0.
        Variables.FILENAME = Variables.FILENAME & "Graphics\Wallpaper\W0.JPG"
        imgTilePaper.Image = Drawing.Image.FromFile(Variables.FILENAME.Replace("\", "/"))

        'Default the key controls
        cboRight.SelectedIndex = 84
        ' The default keys are item positions, not key values, so each combo must hold at least as
        ' many items as these indexes require (95 for cboUp).
        cboLeft.SelectedIndex = 61
        cboUp.SelectedIndex = 94
        cboDown.SelectedIndex = 22
        cboSelect.SelectedIndex = 25
        cboAction.SelectedIndex = 89
        cboCancel.SelectedIndex = 26

    End Sub

End Class

''' <summary>
''' Checks two start-up paths. First, the splash screen's load handler must write the default
''' configuration when it is missing, even when the working directory is elsewhere, and must load it
''' into the shared settings. Second, encrypting and then decrypting a save file must give back its
''' exact bytes.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub SplashWritesTheDefaultConfigurationWhenMissingAndLoadConfigReadsIt()
        Dim configFile As String = Path.Combine(Application.StartupPath, "Configuration", "config.ini")
        ' Started from another folder, as from a shortcut.
        Environment.CurrentDirectory = Path.GetTempPath()
        If File.Exists(configFile) Then File.Delete(configFile)
        ' These shared settings are zeroed first so that the asserts below can only pass if
        ' loading the configuration really set them.
        KeyMoveRIGHT = 0 : KeyCANCEL = 0 : DialogColor(3) = 0 : EnableWallpaper = 0

        Using splash As New frmSplashScreen
            ' The load handler is invoked directly by name, because the splash form is never
            ' shown.
            CallMember(splash, "frmSplashScreen_Load", splash, EventArgs.Empty)
            Assert.NotNull(splash.Region)
        End Using

        Assert.True(File.Exists(configFile))
        Assert.Equal(39, KeyMoveRIGHT)
        Assert.Equal(27, KeyCANCEL)
        Assert.Equal(255, DialogColor(3))
        Assert.Equal(1, EnableWallpaper)
        ' The first loaded taunt must match the second line of taunts.ini.
        Assert.Equal(Taunts(0), File.ReadAllLines(Path.Combine(Application.StartupPath, "Configuration", "taunts.ini"))(1))
    End Sub

    <Fact>
    Public Sub ASavedGameSurvivesEncryptAndDecryptByteForByte()
        Dim plain As String = Path.GetTempFileName()
        Dim coded As String = plain & ".sv1"
        Dim back As String = plain & ".bak"
        Dim data As Byte() = System.Text.Encoding.ASCII.GetBytes("[SAVE]" & vbCrLf & "Frank" & vbCrLf & "395" & vbCrLf)
        File.WriteAllBytes(plain, data)
        ' The target is pre-filled with longer text, so equal bytes afterwards prove that Decrypt
        ' replaces the file rather than writing over its start.
        File.WriteAllText(back, "an older, longer file that must be overwritten")

        Security.Encrypt(plain, coded)
        Security.Decrypt(coded, back)

        Assert.NotEqual(data, File.ReadAllBytes(coded))
        Assert.Equal(data, File.ReadAllBytes(back))
        ' A missing input file must raise FileNotFoundException, not create an empty output.
        Assert.Throws(Of FileNotFoundException)(Sub() Security.Decrypt(plain & ".missing", back))
    End Sub
End Class

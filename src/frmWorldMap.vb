''' <summary>
''' Displays the overworld map image with the hero's current coordinates in the caption, and closes
''' the form with a click sound when the OK label is clicked or any key is pressed. Composited
''' window painting and double-buffered control styles together reduce flicker.
''' </summary>
Public Class frmWorldMap

    Private Sub lblOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOk.Click
        PlayClickSound()
        Dispose()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Const WS_EX_COMPOSITED As Integer = &H2000000
            Dim rVal As CreateParams = MyBase.CreateParams
            ' OR-ing the flag into the existing extended style keeps the base class's other flags
            ' intact.
            rVal.ExStyle = rVal.ExStyle Or WS_EX_COMPOSITED
            Return rVal
        End Get
    End Property

    Private Sub frmWorldMap_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.CacheText, True)
        UpdateStyles()
        ' The relative path resolves against the current working directory, so a missing file
        ' throws here.
        picMap.BackgroundImage = New Bitmap("map.bmp")
        lblCaption.Text = "OverWorld Map - Coordinates " & HeroX.ToString & "  /  " & HeroY.ToString
    End Sub

    Private Sub frmWorldMap_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        PlayClickSound()
        ' Disposing the form closes it.
        Dispose()
    End Sub
End Class

' Shows a tutorial screen built from images that other code has already loaded into image lists on
' GraphicsForm. On load it turns on double-buffered user painting, opens a background bitmap from
' a path relative to the working directory, and gives every picture box an image from those lists
' by fixed index. The OK label and the cancel key both end the screen by disposing the form, which
' also frees the background bitmap.
Option Explicit On

Partial Public Class frmTutorial
    Inherits System.Windows.Forms.Form

    Private Sub frmTutorial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AllPaintingInWmPaint only takes effect together with UserPaint, so both must be set for
        ' the flicker reduction below.
        Me.SetStyle(ControlStyles.UserPaint, True)

        'reduce flickering
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)

        'need to call to make changes active
        Me.UpdateStyles()

        'load background image
        Me.BackgroundImage = New Bitmap("background.jpg")
        ' The handler is bound to this bitmap instance, so disposing the form releases it and its
        ' file lock even if BackgroundImage is replaced later.
        AddHandler Disposed, AddressOf Me.BackgroundImage.Dispose

        ' Indexes are fixed positions in the item list and do not follow box numbering
        ' (PictureBox4 gets image 7), and an index past the list's count throws when the form
        ' loads.
        PictureBox1.Image = GraphicsForm.ImageItems.Images(0)
        PictureBox3.Image = GraphicsForm.ImageItems.Images(1)
        PictureBox4.Image = GraphicsForm.ImageItems.Images(7)
        PictureBox6.Image = GraphicsForm.ImageItems.Images(8)
        PictureBox7.Image = GraphicsForm.ImageItems.Images(6)
        PictureBox8.Image = GraphicsForm.ImageItems.Images(9)
        PictureBox9.Image = GraphicsForm.ImageItems.Images(10)

        ' Tile indexes are sparse, so the tile list must keep its exact order for these boxes to
        ' show the intended tiles.
        PictureBox2.Image = GraphicsForm.ImageTiles.Images(121)
        PictureBox5.Image = GraphicsForm.ImageTiles.Images(26)

        pic2.Image = GraphicsForm.ImageItems.Images(2)

        ' The eight chicken boxes take images 0 to 7 in order, so the list needs at least eight
        ' images.
        PictureBox10.Image = GraphicsForm.ImageChicken.Images(0)
        PictureBox11.Image = GraphicsForm.ImageChicken.Images(1)
        PictureBox12.Image = GraphicsForm.ImageChicken.Images(2)
        PictureBox13.Image = GraphicsForm.ImageChicken.Images(3)
        PictureBox14.Image = GraphicsForm.ImageChicken.Images(4)
        PictureBox15.Image = GraphicsForm.ImageChicken.Images(5)
        PictureBox16.Image = GraphicsForm.ImageChicken.Images(6)
        PictureBox17.Image = GraphicsForm.ImageChicken.Images(7)


        ' Helmet, claw and armor boxes are numbered one above their image index, so each
        ' list needs at least four images.
        picHelmet1.Image = GraphicsForm.ImageHelmet.Images(0)
        picHelmet2.Image = GraphicsForm.ImageHelmet.Images(1)
        picHelmet3.Image = GraphicsForm.ImageHelmet.Images(2)
        picHelmet4.Image = GraphicsForm.ImageHelmet.Images(3)

        picClaw1.Image = GraphicsForm.ImageClaw.Images(0)
        picClaw2.Image = GraphicsForm.ImageClaw.Images(1)
        picClaw3.Image = GraphicsForm.ImageClaw.Images(2)
        picClaw4.Image = GraphicsForm.ImageClaw.Images(3)

        picArmor1.Image = GraphicsForm.ImageArmor.Images(0)
        picArmor2.Image = GraphicsForm.ImageArmor.Images(1)
        picArmor3.Image = GraphicsForm.ImageArmor.Images(2)
        picArmor4.Image = GraphicsForm.ImageArmor.Images(3)

        PictureBox18.Image = GraphicsForm.ImageTiles.Images(77)
        PictureBox19.Image = GraphicsForm.ImageTiles.Images(119)

        ' Face boxes are assigned out of numeric order, for example PictureBox25 gets face 0 and
        ' PictureBox20 gets face 6.
        PictureBox25.Image = GraphicsForm.ImageHeroFaces.Images(0)
        PictureBox24.Image = GraphicsForm.ImageHeroFaces.Images(1)
        PictureBox23.Image = GraphicsForm.ImageHeroFaces.Images(2)
        PictureBox26.Image = GraphicsForm.ImageHeroFaces.Images(3)
        PictureBox22.Image = GraphicsForm.ImageHeroFaces.Images(4)
        PictureBox21.Image = GraphicsForm.ImageHeroFaces.Images(5)
        PictureBox20.Image = GraphicsForm.ImageHeroFaces.Images(6)
        PictureBox27.Image = GraphicsForm.ImageTiles.Images(116)
        ' With 122 as the highest tile index used here, the tile list needs at least 123 images.
        PictureBox28.Image = GraphicsForm.ImageTiles.Images(122)
    End Sub

    Private Sub lblOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOK.Click
        ' Disposing the form raises Disposed, which frees the background bitmap.
        Me.Dispose()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
    End Sub

    Private Sub frmTutorial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The sound plays for every key before the check, including keys that leave the screen
        ' open.
        PlayClickSound() 'play sound for keypress

        ' KeyCode drops modifier flags, so the cancel key still matches while Shift, Ctrl or Alt
        ' is held. KeyCANCEL must hold the integer value of a Keys member for this comparison to
        ' ever match.
        If CInt(e.KeyCode) = KeyCANCEL Then 'exit screen
            Me.Dispose()
        End If
    End Sub


End Class

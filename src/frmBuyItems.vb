' A shop screen where the player spends the shared CASH balance on seeds, prozacs or berries, each
' counted in its own slot of the shared Items array. Every buy handler runs the same steps: check
' the 99-item cap, ask for confirmation, check the price, then deduct, add one, play a sound and
' refresh the cash label. Closing by label click or cancel key disposes the form.
Partial Public Class frmBuyItems

    Private Sub lblReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReturn.Click
        PlayClickSound()
        Me.Dispose()
    End Sub

    Private Sub frmBuyItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Custom painting with double buffering reduces flicker when the background and item
        ' images redraw.
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.CacheText, True)
        Me.UpdateStyles()

        Me.Panel1.BackgroundImage = New Bitmap("background.jpg")
        ' Ties the bitmap's lifetime to the form, so the file-backed background is released once
        ' the form is disposed.
        AddHandler Disposed, AddressOf Me.Panel1.BackgroundImage.Dispose
        pic1.Image = GraphicsForm.ImageItems.Images(0)
        pic2.Image = GraphicsForm.ImageItems.Images(2)
        pic3.Image = GraphicsForm.ImageItems.Images(1)
        lblCash.Text = "Cash On Hand:  " & CASH.ToString

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds one extended window style bit while keeping every bit the base class already
            ' set.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub lblSeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSeed.Click


        ' The cap is checked before the prompt, so a full stack never asks the player anything.
        If Items(0) >= 99 Then
            MsgBox("You cannot buy more than 99 seeds!")
            Exit Sub
        End If


        Dim AnswerVal As Integer = MsgBox("Buy a Seed?", MsgBoxStyle.OkCancel)

        ' OK goes on to the cash check.
        If AnswerVal = MsgBoxResult.Cancel Then
            Exit Sub

        End If

        ' Price 2: with CASH 1 the buy fails, with CASH 2 it leaves 0, so the balance cannot go
        ' negative here.
        If CASH < 2 Then
            MsgBox("You do not have enough money!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        CASH = CASH - 2
        Items(0) += 1

        PlayCashSound()

        lblCash.Text = "Cash On Hand:  " & CASH.ToString

    End Sub

    Private Sub lblProzac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProzac.Click
        If Items(1) >= 99 Then
            MsgBox("You cannot buy more than 99 prozacs!")
            Exit Sub
        End If

        Dim AnswerVal As Integer = MsgBox("Buy a Prozac?", MsgBoxStyle.OkCancel)

        If AnswerVal = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        If CASH < 5 Then
            MsgBox("You do not have enough money!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Prozac sits in slot 1 and costs 5.
        CASH = CASH - 5
        Items(1) += 1

        PlayCashSound()

        lblCash.Text = "Cash On Hand:  " & CASH.ToString

    End Sub

    Private Sub lblBerry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBerry.Click
        If Items(2) >= 99 Then
            MsgBox("You cannot buy more than 99 berries!")
            Exit Sub
        End If

        Dim AnswerVal As Integer = MsgBox("Buy a Berry?", MsgBoxStyle.OkCancel)

        If AnswerVal = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ' Berry costs 15: CASH 14 is refused, CASH 15 leaves 0.
        If CASH < 15 Then
            MsgBox("You do not have enough money!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        CASH = CASH - 15

        Items(2) += 1

        PlayCashSound()

        lblCash.Text = "Cash On Hand:  " & CASH.ToString

    End Sub

    Private Sub frmBuyItems_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The click sound plays for any key, but only the cancel key closes the form.
        PlayClickSound()

        Select Case Convert.ToInt32(e.KeyCode)
            Case Is = KeyCANCEL
                Me.Dispose()

        End Select
    End Sub

End Class

''' <summary>
''' Opens the tutorial form and checks that its pictures are loaded and that it closes on the right
''' input. Pictures walks the whole control tree, so picture boxes nested inside tab pages and
''' containers are all counted. Both tests first point the working directory at the application
''' folder.
''' </summary>
Public Class TutorialTests
    Private Shared Function Pictures(ByVal parent As Control) As List(Of PictureBox)
        Dim found As New List(Of PictureBox)
        For Each child As Control In parent.Controls
            If TypeOf child Is PictureBox Then found.Add(CType(child, PictureBox))
            ' The recursion runs for every child, including picture boxes themselves, so deeper
            ' nesting is still found.
            found.AddRange(Pictures(child))
        Next
        Return found
    End Function

    <Fact>
    Public Sub TutorialOpensWithEveryPictureOnItsPagesAndOkClosesIt()
        Environment.CurrentDirectory = Application.StartupPath
        Dim tutorial As New frmTutorial
        tutorial.Show()

        Dim shown As List(Of PictureBox) = Pictures(tutorial.TabControl1)
        ' The count covers every tab page together, not only the visible one.
        Assert.Equal(41, shown.Count)
        Assert.All(shown, Sub(p) Assert.NotNull(p.Image))
        Assert.Same(tutorial.TabPage4, tutorial.picClaw4.Parent)
        Assert.Same(tutorial.TabPage3, tutorial.lblProzac.Parent)

        Click(tutorial, "lblOK_Click")
        ' Closing a form shown without ShowDialog disposes it, so IsDisposed shows that OK closed
        ' the tutorial.
        Assert.True(tutorial.IsDisposed)
    End Sub

    <Fact>
    Public Sub OnlyTheCancelKeyClosesTheTutorial()
        Environment.CurrentDirectory = Application.StartupPath
        KeyCANCEL = Keys.Escape
        Using tutorial As New frmTutorial
            tutorial.Show()
            CallMember(tutorial, "frmTutorial_KeyDown", tutorial, New KeyEventArgs(Keys.Right))
            Assert.False(tutorial.IsDisposed)
            ' Shift is held here, so the handler must match KeyCANCEL on the key code alone,
            ' ignoring modifiers.
            CallMember(tutorial, "frmTutorial_KeyDown", tutorial, New KeyEventArgs(Keys.Escape Or Keys.Shift))
            Assert.True(tutorial.IsDisposed)
        End Using
    End Sub
End Class

Public Class ResourcesTests
    ''' <summary>Every form whose designer reads resources finds them all (pictures, icons, image lists, texts).</summary>
    <Fact>
    Public Sub FormsWithResourcesConstruct()
        Dim makers As Func(Of Form)() = {Function() New frmBattle, Function() New frmBreed, Function() New frmBuyEquipment,
            Function() New frmGame, Function() New frmGraphics, Function() New frmMap, Function() New frmMapCreator,
            Function() New frmMultiplayer, Function() New frmOptions, Function() New frmSelectArea, Function() New frmServer,
            Function() New frmStatusScreen, Function() New frmTitleScreen, Function() New frmTournamentScreen, Function() New frmWorldMap}
        For Each makeForm As Func(Of Form) In makers
            makeForm().Dispose()
        Next
        ' The map and the map creator index the tiles up to 122.
        Assert.Equal(123, Variables.GraphicsForm.ImageTiles.Images.Count)
    End Sub
End Class

''' <summary>
''' Checks the Base menu, starting each test from ShowMenu. The help tile hides all seven tiles and
''' shows Button1 "Zpět" and Button2 "Použité zdroje"; Button1 brings the tiles back and hides both
''' buttons. Hovering PB_hosp lifts it from 374 to 350, and it stays there for at least 800 ms while
''' hovered. After OnMouseLeave it must sink back to 374 within 3 s, with WaitFor pumping messages
''' so the menu's timers run. The help and test tiles swap to an image whose pixel (1,1) differs
''' while hovered, restore it on leave, and keep Top at 0.
''' </summary>
Public Class MenuTests
    <Fact>
    Sub MenuShowsItsTilesAndTheHelpTileSwitchesToTheHelpScreenAndBack()
        Dim menu = ShowMenu()
        Dim tiles = {menu.PB_staty, menu.PB_priroda, menu.PB_konf, menu.PB_hosp, menu.PB_obyv, menu.PB_help, menu.PB_test}
        Assert.All(tiles, Sub(tile) Assert.True(tile.Visible))
        Assert.False(menu.Button1.Visible)

        Raise(menu.PB_help, "OnClick")
        Assert.All(tiles, Sub(tile) Assert.False(tile.Visible))
        Assert.True(menu.Button1.Visible)
        Assert.Equal("Zpět", menu.Button1.Text)
        Assert.True(menu.Button2.Visible)
        Assert.Equal("Použité zdroje", menu.Button2.Text)

        menu.Button1.PerformClick()
        Assert.All(tiles, Sub(tile) Assert.True(tile.Visible))
        Assert.False(menu.Button1.Visible)
        Assert.False(menu.Button2.Visible)
    End Sub

    <Fact>
    Sub HoveredTileRisesStaysUpWhileHoveredAndDropsBackAfterThePointerLeaves()
        Dim menu = ShowMenu()
        Hover(menu.PB_hosp)
        Assert.Equal(350, menu.PB_hosp.Top)
        Assert.False(WaitFor(Function() menu.PB_hosp.Top <> 350, 800))

        Raise(menu.PB_hosp, "OnMouseLeave")
        Assert.True(WaitFor(Function() menu.PB_hosp.Top = 374, 3000))
    End Sub

    <Fact>
    Sub HelpAndTestTilesSwapToTheirHoverImagesAndBack()
        Dim menu = ShowMenu()
        For Each tile In {menu.PB_help, menu.PB_test}
            Dim colour = CType(tile.Image, Bitmap).GetPixel(1, 1)
            Hover(tile)
            Assert.NotEqual(colour, CType(tile.Image, Bitmap).GetPixel(1, 1))
            Raise(tile, "OnMouseLeave")
            Assert.Equal(colour, CType(tile.Image, Bitmap).GetPixel(1, 1))
            Assert.Equal(0, tile.Top)
        Next
    End Sub
End Class

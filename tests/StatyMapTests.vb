''' <summary>
''' The states tile must hide the menu and open StatyMap with exactly 25 radio-button markers.
''' Clicking each marker must fill RTB1 with more than 100 characters starting with that marker's
''' caption and a line feed. Button1 must then bring the menu back.
''' </summary>
Public Class StatyMapTests
    <Fact>
    Sub StatesTileOpensTheMapWhoseEveryMarkerShowsItsOwnStatesText()
        Dim menu = ShowMenu()
        Raise(menu.PB_staty, "OnClick")
        Dim map = Forms.StatyMap
        Assert.False(menu.Visible)
        Assert.True(map.Visible)

        Dim markers = map.Controls.OfType(Of RadioButton)().ToList()
        Assert.Equal(25, markers.Count)
        For Each marker In markers
            marker.PerformClick()
            Assert.StartsWith(marker.Text & vbLf, map.RTB1.Text)
            Assert.True(map.RTB1.Text.Length > 100, marker.Text)
        Next

        map.Button1.PerformClick()
        Assert.True(menu.Visible)
    End Sub
End Class

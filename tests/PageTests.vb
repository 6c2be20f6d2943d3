''' <summary>
''' Walks each paged window opened from a menu tile and checks its navigation, texts and markers.
''' PageThrough takes one expected marker-name array per page, so the number of arrays sets the page
''' count. For Hospodarstvi, six arrays give last = 5: B_next is enabled on pages 0 to 4, B_prev on
''' pages 1 to 5, and only RB_opium on page 2 and RB_negev on page 4 are visible. Going forward,
''' every page must hold more than 100 trimmed characters of text not seen on an earlier page. One
''' extra B_next click on the last page must leave it unchanged. Going back must reproduce each
''' recorded text. Marker sets are compared sorted, so their order on the form is irrelevant. Find
''' demands exactly one control of the name, searching nested containers. Finally Button1 must
''' dispose the page and show the menu again. The sources test opens Zdroje from the help screen's
''' Button2, then presses the menu's Button1 to leave the help screen so the next test finds the
''' tiles shown.
''' </summary>
Public Class PageTests
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Opens a page window from its menu tile, pages with '>' to the last page and back with '<',
    ''' checking on each page the buttons, its own text and the markers shown, then closes it.
    ''' </summary>
    Private Shared Sub PageThrough(tile As PictureBox, window As Func(Of Form), ParamArray markersShown As String()())
        Dim menu = Forms.Base
        Raise(tile, "OnClick")
        Dim page = window()
        Assert.False(menu.Visible)
        Assert.True(page.Visible)
        Dim previous = Find(Of Button)(page, "B_prev"), [next] = Find(Of Button)(page, "B_next")
        Dim text = Find(Of RichTextBox)(page, "RTB1")
        Dim last = markersShown.Length - 1
        Dim texts As New List(Of String)
        Dim check = Sub(i As Integer)
                        Assert.Equal(i > 0, previous.Enabled)
                        Assert.Equal(i < last, [next].Enabled)
                        Dim shown = page.Controls.OfType(Of RadioButton)().Where(Function(m) m.Visible).Select(Function(m) m.Name)
                        Assert.Equal(markersShown(i).OrderBy(Function(n) n), shown.OrderBy(Function(n) n))
                    End Sub
        For i = 0 To last
            If i > 0 Then [next].PerformClick()
            check(i)
            Assert.True(text.Text.Trim().Length > 100, "page " & i)
            Assert.DoesNotContain(text.Text, texts)
            texts.Add(text.Text)
        Next
        [next].PerformClick()
        check(last)
        For i = last - 1 To 0 Step -1
            previous.PerformClick()
            check(i)
            Assert.Equal(texts(i), text.Text)
        Next

        Find(Of Button)(page, "Button1").PerformClick()
        Assert.True(page.IsDisposed)
        Assert.True(menu.Visible)
    End Sub

    <Fact>
    Sub PrirodaPagesShowTheirTextsAndMarkers()
        PageThrough(ShowMenu().PB_priroda, Function() Forms.Priroda,
            {"RB_more", "RB_golan"},
            {"RB_Akaba"},
            {"RB_ropa_Kirkuk", "RB_ropa_Majnoon", "RB_ropa_Ghawar", "RB_ropa_Marun"},
            {"RB_pamu"},
            {"RB_Katrina", "RB_katt"},
            {"RB_jubail", "RB_Rabigh"})
    End Sub

    <Fact>
    Sub HospodarstviPagesShowTheirTextsAndMarkers()
        Dim none = New String() {}
        PageThrough(ShowMenu().PB_hosp, Function() Forms.Hospodarstvi, none, none, {"RB_opium"}, none, {"RB_negev"}, none)
    End Sub

    <Fact>
    Sub KonfliktyPagesShowTheirTexts()
        Dim none = New String() {}
        PageThrough(ShowMenu().PB_konf, Function() Forms.Konflikty, none, none, none)
    End Sub

    <Fact>
    Sub ObyvatelstvoPagesShowTheirTexts()
        Dim none = New String() {}
        PageThrough(ShowMenu().PB_obyv, Function() Forms.Obyvatelstvo, none, none, none, none, none)
    End Sub

    <Fact>
    Sub SourcesOpenFromTheHelpScreenAndZpetBringsTheMenuBack()
        Dim menu = ShowMenu()
        Raise(menu.PB_help, "OnClick")
        menu.Button2.PerformClick()
        Dim sources = Forms.Zdroje
        Assert.False(menu.Visible)
        Assert.True(sources.Visible)
        Assert.Contains("zástupné obrázky", sources.RTB_zdroje.Text)

        sources.Button1.PerformClick()
        Assert.True(menu.Visible)
        menu.Button1.PerformClick()
    End Sub
End Class

''' <summary>
''' Shows, in the rich text box RTB1, the text of whichever radio-button marker was clicked last,
''' and shows the Base window again when this window closes. Each of the 25 Click handlers assigns
''' one RTF string from Resource1 to RTB1.Rtf. The form keeps no state beyond what RTB1 currently
''' holds, so markers can be clicked in any order. Closing always goes through the FormClosed
''' handler, so Button1 only has to call Close and the close box needs no handler of its own.
''' </summary>
Public Class StatyMap

    ''' <summary>
    ''' Runs on every close, whether by Button1 or the close box, so Base is shown either way.
    ''' </summary>
    Private Sub StatyMap_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Base names the default instance of that form, the same object the tests reach as
        ' Forms.Base, so the existing menu window is shown again; a new one is created only if
        ' none exists or the old one was disposed.
        Base.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close raises FormClosed, which shows Base again, so calling Base.Show here as well would
        ' only repeat that call.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each marker shows the text of its own state.
    ''' </summary>
    Private Sub RB_Sahara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Sahara.Click
        ' Setting Rtf replaces all of RTB1's content, so clicking RB_Maroko and then RB_Sahara
        ' leaves only the _00_Sahara text. A resource that is not valid RTF makes the setter throw
        ' ArgumentException.
        RTB1.Rtf = My.Resources.Resource1._00_Sahara
    End Sub

    Private Sub RB_Maroko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Maroko.Click
        ' Every handler pairs marker RB_X with resource _NN_X, with NN running from 00 to 24 in
        ' handler order. A new marker needs both a resource and its own Handles clause, because
        ' nothing maps markers to texts automatically.
        RTB1.Rtf = My.Resources.Resource1._01_Maroko
    End Sub

    Private Sub RB_Mauritanie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Mauritanie.Click
        RTB1.Rtf = My.Resources.Resource1._02_Mauritanie
    End Sub

    Private Sub RB_Alzirsko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Alzirsko.Click
        RTB1.Rtf = My.Resources.Resource1._03_Alzirsko
    End Sub

    Private Sub RB_Tunisko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Tunisko.Click
        RTB1.Rtf = My.Resources.Resource1._04_Tunisko
    End Sub

    Private Sub RB_Libye_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Libye.Click
        RTB1.Rtf = My.Resources.Resource1._05_Libye
    End Sub

    Private Sub RB_Egypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Egypt.Click
        RTB1.Rtf = My.Resources.Resource1._06_Egypt
    End Sub

    Private Sub RB_Sudan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Sudan.Click
        RTB1.Rtf = My.Resources.Resource1._07_Sudan
    End Sub

    Private Sub RB_JizniSudan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_JizniSudan.Click
        RTB1.Rtf = My.Resources.Resource1._08_JizniSudan
    End Sub

    Private Sub RB_Jemen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Jemen.Click
        RTB1.Rtf = My.Resources.Resource1._09_Jemen
    End Sub

    Private Sub RB_SA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_SA.Click
        RTB1.Rtf = My.Resources.Resource1._10_SA
    End Sub

    Private Sub RB_SAE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_SAE.Click
        RTB1.Rtf = My.Resources.Resource1._11_SAE
    End Sub

    Private Sub RB_Katar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Katar.Click
        RTB1.Rtf = My.Resources.Resource1._12_Katar
    End Sub

    Private Sub RB_Bahrajn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Bahrajn.Click
        RTB1.Rtf = My.Resources.Resource1._13_Bahrajn
    End Sub

    Private Sub RB_Kuvajt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Kuvajt.Click
        RTB1.Rtf = My.Resources.Resource1._14_Kuvajt
    End Sub

    Private Sub RB_Izrael_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Izrael.Click
        RTB1.Rtf = My.Resources.Resource1._15_Izrael
    End Sub

    Private Sub RB_Libanon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Libanon.Click
        RTB1.Rtf = My.Resources.Resource1._16_Libanon
    End Sub

    Private Sub RB_Jordansko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Jordansko.Click
        RTB1.Rtf = My.Resources.Resource1._17_Jordansko
    End Sub

    Private Sub RB_Syrie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Syrie.Click
        RTB1.Rtf = My.Resources.Resource1._18_Syrie
    End Sub

    Private Sub RB_Irak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Irak.Click
        RTB1.Rtf = My.Resources.Resource1._19_Irak
    End Sub

    Private Sub RB_Turecko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Turecko.Click
        RTB1.Rtf = My.Resources.Resource1._20_Turecko
    End Sub

    Private Sub RB_Iran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Iran.Click
        RTB1.Rtf = My.Resources.Resource1._21_Iran
    End Sub

    Private Sub RB_Afghanistan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Afghanistan.Click
        RTB1.Rtf = My.Resources.Resource1._22_Afghanistan
    End Sub

    Private Sub RB_Kypr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Kypr.Click
        RTB1.Rtf = My.Resources.Resource1._23_Kypr
    End Sub

    Private Sub RB_Oman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Oman.Click
        ' _24_Oman ends the sequence at 25 markers, the exact count StatyMapTests expects on the
        ' form, so adding or removing a marker means updating that test too.
        RTB1.Rtf = My.Resources.Resource1._24_Oman
    End Sub

End Class

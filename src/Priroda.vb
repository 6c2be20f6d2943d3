''' <summary>
''' A form that pages through six screens (0 to 5), each pairing rich text in RTB1 with a background
''' image in PB1 and a set of clickable markers that pop up a fact in a message box. strana holds
''' the current page. B_prev and B_next step it by one within 0..5 and then call klik, which swaps
''' the text and image and toggles marker visibility. Load positions every marker and shows page 0.
''' Closing the form by any route shows Base again.
''' </summary>
Public Class Priroda
    ''' <summary>
    ''' Current page index, kept in the range 0..5 by the two button handlers; klik reads it to
    ''' choose what to show.
    ''' </summary>
    Dim strana As Integer

    Private Sub Priroda_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs on every close, whether from Button1 or the window's close box, so Base always
        ' reappears.
        My.Forms.Base.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close raises FormClosed, so Base is shown through the handler above rather than here.
        Me.Close()
    End Sub

    Private Sub Priroda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load sets up page 0 directly instead of calling klik. Markers not set visible here keep
        ' their designer visibility until klik changes them.
        strana = 0
        RTB1.Rtf = My.Resources.Resource1.Priroda_00
        PB1.BackgroundImage = My.Resources.Resource1.Mrtve_more_01
        B_prev.Enabled = False
        B_next.Enabled = True
        RTB1.Focus()
        RB_more.Visible = True
        RB_golan.Visible = True

        ' Marker positions are absolute Top/Left pixel values set once. They do not change from
        ' page to page; only visibility does.
        RB_Akaba.Top = 245
        RB_Akaba.Left = 829


        RB_ropa_Kirkuk.Top = 258
        RB_ropa_Kirkuk.Left = 789

        RB_ropa_Majnoon.Top = 338
        RB_ropa_Majnoon.Left = 819

        RB_ropa_Ghawar.Top = 402
        RB_ropa_Ghawar.Left = 851

        RB_ropa_Ghawar.Top = 402
        RB_ropa_Ghawar.Left = 851

        RB_ropa_Marun.Top = 330
        RB_ropa_Marun.Left = 860

        RB_more.Top = 253
        RB_more.Left = 913

        RB_golan.Top = 106
        RB_golan.Left = 937

        RB_pamu.Top = 345
        RB_pamu.Left = 841

        RB_Katrina.Top = 222
        RB_Katrina.Left = 965

        RB_katt.Top = 203
        RB_katt.Left = 787

        RB_jubail.Top = 206
        RB_jubail.Left = 906

        RB_Rabigh.Top = 267
        RB_Rabigh.Left = 793


    End Sub

    Private Sub B_prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_prev.Click
        RTB1.Focus()
        ' The guard keeps strana from going below 0. For example, clicking from page 1 gives strana = 0,
        ' which then disables B_prev.
        If strana > 0 Then
            strana = strana - 1
            B_next.Enabled = True
        End If
        If strana = 0 Then
            B_prev.Enabled = False
        End If
        klik()
        B_prev.Select()
    End Sub

    Private Sub B_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_next.Click
        ' Focus goes to RTB1 first and is handed back to the clicked button at the end.
        RTB1.Focus()
        ' The upper bound 5 must match the last branch in klik. For example, clicking on page 4
        ' gives strana = 5, which disables B_next. Adding a page means raising both 5s here and
        ' adding a branch in klik.
        If strana < 5 Then
            strana = strana + 1
            B_prev.Enabled = True
        End If
        If strana = 5 Then
            B_next.Enabled = False
        End If
        klik()
        ' Returns focus to B_next so the keyboard can keep paging. If B_next was just disabled,
        ' Select has no effect and focus stays on RTB1.
        B_next.Select()
    End Sub

    ''' <summary>
    ''' Shows the page for strana. Each branch only toggles the markers that differ from the pages next
    ''' to it, so this relies on strana changing by exactly one between calls. Jumping from page 3
    ''' straight to 0, for example, would leave RB_pamu visible.
    ''' </summary>
    Sub klik()

        ' Hides RB_Akaba, which only page 1 shows, because page 0 can be reached only by stepping
        ' back from page 1.
        If strana = 0 Then
            RTB1.Rtf = My.Resources.Resource1.Priroda_00
            PB1.BackgroundImage = My.Resources.Resource1.Mrtve_more_01
            RB_Akaba.Visible = False
            RB_more.Visible = True
            RB_golan.Visible = True

        End If

        ' Hides the oil-field markers for when the user steps back from page 2, and the page 0
        ' markers for when the user arrives from page 0.
        If strana = 1 Then
            RTB1.Rtf = My.Resources.Resource1.Priroda_01
            PB1.BackgroundImage = My.Resources.Resource1.Priroda_01_obr
            RB_Akaba.Visible = True
            RB_ropa_Kirkuk.Visible = False
            RB_ropa_Majnoon.Visible = False
            RB_ropa_Ghawar.Visible = False
            RB_ropa_Marun.Visible = False
            RB_more.Visible = False
            RB_golan.Visible = False

        End If

        ' Hides RB_pamu to undo page 3 when stepping back, and hides RB_Akaba to undo page 1 when
        ' stepping forward.
        If strana = 2 Then
            RTB1.Rtf = My.Resources.Resource1.Priroda_02
            PB1.BackgroundImage = My.Resources.Resource1.Priroda_02_vyskyt
            RB_Akaba.Visible = False
            RB_ropa_Kirkuk.Visible = True
            RB_ropa_Majnoon.Visible = True
            RB_ropa_Ghawar.Visible = True
            RB_ropa_Marun.Visible = True
            RB_pamu.Visible = False

        End If

        ' RB_Akaba is left alone because page 2, the only neighbour that can precede or follow
        ' besides page 4, already hid it.
        If strana = 3 Then
            RTB1.Rtf = My.Resources.Resource1.Priroda_03
            PB1.BackgroundImage = My.Resources.Resource1.pamukkale11

            RB_ropa_Kirkuk.Visible = False
            RB_ropa_Majnoon.Visible = False
            RB_ropa_Ghawar.Visible = False
            RB_ropa_Marun.Visible = False
            RB_pamu.Visible = True
            RB_Katrina.Visible = False
            RB_katt.Visible = False


        End If

        ' Hides RB_pamu from page 3 and the two desalination markers from page 5, covering both
        ' directions of arrival.
        If strana = 4 Then
            RTB1.Rtf = My.Resources.Resource1.Priroda_04
            PB1.BackgroundImage = My.Resources.Resource1.Egypt_sat
            RB_pamu.Visible = False
            RB_Katrina.Visible = True
            RB_katt.Visible = True
            RB_jubail.Visible = False

            RB_Rabigh.Visible = False
        End If

        ' Last page, reachable only from page 4, so only the page 4 markers need hiding.
        If strana = 5 Then
            RTB1.Rtf = My.Resources.Resource1.Priroda_05
            PB1.BackgroundImage = My.Resources.Resource1.Saudi_Arabia_Topo
            RB_Katrina.Visible = False
            RB_katt.Visible = False
            RB_jubail.Visible = True
            RB_Rabigh.Visible = True
        End If

    End Sub

    Private Sub RB_Akaba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Akaba.Click
        ' Each marker handler shows a fixed text in a modal box. Markers hidden by klik cannot be
        ' clicked, so each message appears only on the page that shows its marker.
        MsgBox("Akaba: za první světové války musela Osmanská říše ustoupit a město tak navždy ztratila. Bylo dobyto v červnu 1917 beduínskou armádou pod velením T. E. Lawrence známého spíše jako Lawrence z Arábie.")
    End Sub

    Private Sub RB_ropa_Kirkuk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ropa_Kirkuk.Click
        ' The four oil-field handlers follow the same pattern: the field's name followed by a
        ' reserve figure.
        MsgBox("Kirkuk Field, zásoby 100 mld. m3")
    End Sub

    Private Sub RB_ropa_Majnoon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ropa_Majnoon.Click
        MsgBox("Majnoon Field, zásoby 100 mld. m3")
    End Sub

    Private Sub RB_ropa_Ghawar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ropa_Ghawar.Click
        MsgBox("Ghawar Field, zásoby 450 mld. m3")
    End Sub

    Private Sub RB_ropa_Marun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ropa_Marun.Click
        MsgBox("Marun Field, zásoby 100 mld. m3")
    End Sub

    Private Sub RB_more_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_more.Click
        MsgBox("Mrtvé moře - bezodtoké slané jezero, slanost dosahuje 30 až 35 %. Nachází se 420 metrů pod hladinou světového oceánu a je nejníže položeným odkrytým místem na zemském povrchu, nejníže položeným slaným jezerem na světě.")
    End Sub

    Private Sub RB_golan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_golan.Click
        MsgBox("Golanské výšiny jsou strategická plošina a hornatá oblast při jižním konci pohoří Antilibanon, které dodnes zůstávají sporným územím mezi Izraelem a Sýrií. Dvě třetiny území jsou okupována Izraelem.")
    End Sub

    Private Sub RB_pamu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_pamu.Click
        MsgBox("Místo Pamukkale je oblast tektonického zlomu, kde na povrch vytékají minerální prameny bohaté na vápník. Z minerální vody stékající po skále vznikají usazeniny - travertin. Tak vznikaly v průběhu mnoha tisíc let působivé terasy, kaskády a jezírka.")
    End Sub

    Private Sub RB_Katrina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Katrina.Click
        MsgBox("Hora svaté Kateřiny, nejvyšší hora Egypta. Hora je pojmenovaná podle svaté Kateřiny Alexandrijské, křesťanské mučednice, žijící údajně kolem roku 300, které je také zasvěcen nedaleký pravoslavný klášter.")
    End Sub

    Private Sub RB_katt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_katt.Click
        MsgBox("V Libyjské poušti se nachází sedm významných proláklin. Největší z nich je Kattarská proláklina, která se rozkládá na ploše 19 605 m2 a v hloubce 133 metrů pod hladinou moře se v ní nachází nejnižší bod Egypta.")
    End Sub

    Private Sub RB_jubail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_jubail.Click
        MsgBox("Desalinační zařízení ve městě Jubail vyprodukuje 800 tisíc m3 vody denně. Tato voda je poté dopravována potrubím do 320 km vzdáleného Rijádu")
    End Sub

    Private Sub RB_Rabigh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Rabigh.Click
        MsgBox("Desalinační zařízení ve městě Rabigh vyprodukuje denně cca 7000 m3 vody")
    End Sub
End Class

''' <summary>
''' strana is the page index, kept within 0 to 5 by disabling the buttons at each end.
''' </summary>
Public Class Hospodarstvi

    Dim strana As Integer

    ''' <summary>
    ''' Closing the form by any route, including Button1, shows Base again, so Base stays hidden
    ''' only while this form is open.
    ''' </summary>
    Private Sub Hospodarstvi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Base.Show()
    End Sub

    Private Sub Hospodarstvi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load fills page 0 directly rather than through klik. It also places RB_opium and
        ' RB_negev at fixed pixel positions over the picture. Their Visible state is left as it
        ' is, so it stays as set in the designer until klik changes it.
        strana = 0
        RTB1.Rtf = My.Resources.Resource1.Hospodarstvi_00
        PB1.BackgroundImage = My.Resources.Resource1.drill_rig

        B_prev.Enabled = False
        B_next.Enabled = True
        RB_opium.Top = 292
        RB_opium.Left = 802
        RB_negev.Top = 404
        RB_negev.Left = 865

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub B_prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_prev.Click
        RTB1.Focus()

        ' Stepping back is only allowed above page 0, and it always leaves page 5, so next is
        ' re-enabled. For example, going from 1 to 0 also disables prev through the check below.
        If strana > 0 Then
            strana = strana - 1
            B_next.Enabled = True
        End If

        If strana = 0 Then
            B_prev.Enabled = False
        End If

        klik()
    End Sub

    Private Sub B_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_next.Click
        RTB1.Focus()

        ' The bound 5 must match the last page that klik handles. Going from 4 to 5 disables next
        ' through the check below.
        If strana < 5 Then
            strana = strana + 1
            B_prev.Enabled = True
        End If

        If strana = 5 Then
            B_next.Enabled = False
        End If

        klik()
    End Sub

    ''' <summary>
    ''' Each page sets the text and picture. Visibility of the two overlays is only switched on some
    ''' pages, so it relies on moving one page at a time. RB_opium shows on page 2 because pages 1
    ''' and 3 hide it. RB_negev shows on page 4 because pages 3 and 5 hide it. Page 0 leaves both
    ''' unchanged.
    ''' </summary>
    Public Sub klik()

        If strana = 0 Then
            RTB1.Rtf = My.Resources.Resource1.Hospodarstvi_00
            PB1.BackgroundImage = My.Resources.Resource1.drill_rig
        End If

        If strana = 1 Then
            RTB1.Rtf = My.Resources.Resource1.Hospodarstvi_01
            PB1.BackgroundImage = My.Resources.Resource1.OPEC
            RB_opium.Visible = False
        End If

        If strana = 2 Then
            RTB1.Rtf = My.Resources.Resource1.Hospodarstvi_02
            PB1.BackgroundImage = My.Resources.Resource1.opiumpoppy
            RB_opium.Visible = True
        End If

        If strana = 3 Then
            RTB1.Rtf = My.Resources.Resource1.Hospodarstvi_03
            PB1.BackgroundImage = My.Resources.Resource1.OPEC
            RB_opium.Visible = False
            RB_negev.Visible = False
        End If

        If strana = 4 Then
            RTB1.Rtf = My.Resources.Resource1.Hospodarstvi_04
            PB1.BackgroundImage = My.Resources.Resource1.Mrtve_more_01
            RB_negev.Visible = True
        End If

        If strana = 5 Then
            RTB1.Rtf = My.Resources.Resource1.Hospodarstvi_05
            PB1.BackgroundImage = My.Resources.Resource1.Egypt_sat
            RB_negev.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each overlay click only shows a fixed message box and does not change the page.
    ''' </summary>
    Private Sub RB_opium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_opium.Click
        MsgBox("Na tobolkách nezralých makovic se pomocí speciálního nože vytváří mělké zářezy, ze kterých vytéká lepkavá tekutina - latex. Ten na vzduchu rychle tuhne a mění se na tvrdou tmavohnědou hmotu - opium které v tomto stadiu obsahuje 10 až 15 % morfinu.")
    End Sub

    Private Sub RB_negev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_negev.Click
        MsgBox("Negevská poušť je poušť na jihu Izraele, která se rozprostírá na 69 % rozlohy tohoto státu.")
    End Sub
End Class

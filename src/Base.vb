''' <summary>
''' Base is a menu form that switches between two layouts and opens the section forms. On load it
''' fixes its own size and places Button1 and Button2; the help tile switches to a help screen
''' showing those two buttons, and Button1 switches back to the menu of picture tiles. Five of the
''' tiles rise to Top 350 while hovered, recording the current tiky value in delay, and on mouse
''' leave each enables its own timer. That timer drops the tile back to 374 once Timer1 has advanced
''' tiky past delay + 1. Clicking a section tile hides this form and shows the matching form.
''' </summary>
Public Class Base

#Region "Forms - Loading"

    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'set Form's size
        Me.Width = 1029
        Me.Height = 625
        'set buttons' positions
        Button1.Left = 861
        Button1.Top = 540
        ' Button2 sits to the left of Button1 with a 20-pixel gap. For example, a 100-pixel-wide
        ' Button2 gets Left = 861 - 100 - 20 = 741, and it shares Button1's row.
        Button2.Left = Button1.Left - Button2.Width - 20
        Button2.Top = Button1.Top
    End Sub

#End Region

#Region "Buttons - Nastaveny"

    Private Sub Base_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick
    End Sub

    ''' <summary>
    ''' Undoes PB_help_Click: it swaps the background back, hides the two buttons and shows all
    ''' seven tiles. Both layouts are only visibility toggles on the same form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Menu
        Me.BackgroundImage = My.Resources.Resource1.Base_design_back
        Button1.Visible = False
        Button2.Visible = False
        'show all PB's
        PB_help.Visible = True
        PB_staty.Visible = True
        PB_priroda.Visible = True
        PB_konf.Visible = True
        PB_hosp.Visible = True
        PB_obyv.Visible = True
        PB_test.Visible = True
    End Sub

    ''' <summary>
    ''' tiky counts Timer1 ticks, one every 200 ms. delay holds the tick count
    ''' at the last hover over any of the five moving tiles, and all five share it.
    ''' </summary>
    Dim tiky, delay, delay2 As Integer

    ''' <summary>
    ''' Me.Hide rather than Close keeps this form instance, with its tiky/delay state, alive so it
    ''' can be shown again.
    ''' </summary>
    Private Sub PB_staty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_staty.Click
        'jde na formu Staty
        Me.Hide()
        StatyMap.Show()
    End Sub

    'Pb_staty
    Private Sub PB_staty_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_staty.MouseLeave
        'pohnout button
        Timer6.Enabled = True
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer is over the tile, so delay keeps being
    ''' refreshed to the latest tick. Disabling this tile's timer stops the drop check from lowering
    ''' the tile while it is still hovered.
    ''' </summary>
    Private Sub PB_staty_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_staty.MouseMove
        'pohnout button
        PB_staty.Top = 350
        delay = tiky
        Timer6.Enabled = False
    End Sub

    'PB_Priroda
    Private Sub PB_priroda_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_priroda.MouseMove
        'pohnout button
        PB_priroda.Top = 350
        ' Because delay is shared, hovering this tile also pushes back the drop of any other tile
        ' whose timer is still enabled after a recent mouse leave.
        delay = tiky
        Timer2.Enabled = False

    End Sub

    Private Sub PB_priroda_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_priroda.MouseLeave
        'pohnout button
        Timer2.Enabled = True
    End Sub

    'PB_konf
    Private Sub PB_konf_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_konf.MouseMove
        'pohnout button
        PB_konf.Top = 350
        delay = tiky
        Timer5.Enabled = False
    End Sub

    Private Sub PB_konf_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_konf.MouseLeave
        'pohnout button
        Timer5.Enabled = True
    End Sub

    'PB_hosp
    Private Sub PB_hosp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_hosp.MouseMove
        'pohnout button
        PB_hosp.Top = 350
        delay = tiky
        Timer4.Enabled = False
    End Sub

    Private Sub PB_hosp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_hosp.MouseLeave
        'pohnout button
        Timer4.Enabled = True
    End Sub

    'PB_obyv
    Private Sub PB_obyv_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_obyv.MouseLeave
        'pohnout button
        Timer3.Enabled = True
    End Sub

    Private Sub PB_obyv_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_obyv.MouseMove
        'pohnout button
        PB_obyv.Top = 350
        delay = tiky
        Timer3.Enabled = False
    End Sub

    'PB_help
    Private Sub PB_help_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_help.MouseMove
        ' PB_help and PB_test do not move on hover. They only swap to a mouse-over image and back
        ' on leave.
        PB_help.Image = My.Resources.Resource1.Button_help_MO
    End Sub

    Private Sub PB_help_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_help.MouseLeave
        PB_help.Image = My.Resources.Resource1.Button_help
    End Sub

    ''' <summary>
    ''' Switches to the help layout, which exposes Button1 (back to the menu) and Button2 (the
    ''' sources window).
    ''' </summary>
    Private Sub PB_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_help.Click
        'Help
        Me.BackgroundImage = My.Resources.Resource1.Form1_design_help
        Button1.Visible = True
        Button2.Visible = True
        'hide all PB's
        PB_help.Visible = False
        PB_staty.Visible = False
        PB_priroda.Visible = False
        PB_konf.Visible = False
        PB_hosp.Visible = False
        PB_obyv.Visible = False
        PB_test.Visible = False
    End Sub

    'Pb_test

    Private Sub PB_test_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_test.MouseMove
        PB_test.Image = My.Resources.Resource1.Button_test_MO
    End Sub

    Private Sub PB_test_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_test.MouseLeave
        PB_test.Image = My.Resources.Resource1.Button_test
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'jde na okno, které ukazuje, ze kterých zdrojů je aplikace vytvořena
        Me.Hide()
        Zdroje.Show()
    End Sub

#End Region

    'timers
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' tiky is the shared clock for all five drop timers, since it only ever increases by one
        ' per Timer1 tick.
        tiky = tiky + 1
    End Sub

    'priroda
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The tile drops only once tiky exceeds delay + 1. For example, if the last hover set
        ' delay = 10, then at tiky 11 the check 11 < 11 is false, and at tiky 12 the check 11 < 12
        ' is true, so the tile stays raised for at least two Timer1 ticks after the last hover.
        ' The timer stays enabled afterwards and keeps resetting Top to 374 until the next hover
        ' disables it.
        If delay + 1 < tiky Then
            PB_priroda.Top = 374
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Timers 3 to 6 repeat the Timer2 rule for their own tiles, all against the same delay.
        If delay + 1 < tiky Then
            PB_obyv.Top = 374
        End If
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If delay + 1 < tiky Then
            PB_hosp.Top = 374
        End If
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        If delay + 1 < tiky Then
            PB_konf.Top = 374
        End If
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        If delay + 1 < tiky Then
            PB_staty.Top = 374
        End If
    End Sub

    Private Sub PB_priroda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_priroda.Click
        'jde na formu Přírodní poměry
        Me.Hide()
        Priroda.Show()
    End Sub

    Private Sub PB_konf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_konf.Click
        'jde na formu Konfliktní oblasti
        Me.Hide()
        Konflikty.Show()
    End Sub

    Private Sub PB_hosp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_hosp.Click
        'jde na formu Hospodářství
        Me.Hide()
        Hospodarstvi.Show()
    End Sub

    Private Sub PB_obyv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_obyv.Click
        'jde na formu Třídní struktura obyvatelstva
        Me.Hide()
        Obyvatelstvo.Show()
    End Sub

    ''' <summary>
    ''' Unlike the other tiles, this shows the Test form before hiding Base.
    ''' </summary>
    Private Sub PB_test_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PB_test.Click
        'jde na formu Test
        Test.Show()
        Me.Hide()
    End Sub
End Class

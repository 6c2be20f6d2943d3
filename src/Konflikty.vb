''' <summary>
''' strana is the page index, kept within 0 to 2 by disabling the buttons at each end.
''' </summary>
Public Class Konflikty

    Dim strana As Integer

    ''' <summary>
    ''' Closing the form by any route, including Button1, shows Base again.
    ''' </summary>
    Private Sub Konflikty_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Base.Show()
    End Sub

    Private Sub Konflikty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load shows the same content as page 0 of klik. It also disables prev because the form
        ' starts at the first page.
        strana = 0
        RTB1.Rtf = My.Resources.Resource1.Konflikty_00
        PB1.BackgroundImage = My.Resources.Resource1.Znicene_domy

        B_prev.Enabled = False
        B_next.Enabled = True

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub B_prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_prev.Click
        RTB1.Focus()

        ' Stepping back always leaves page 2, so next is re-enabled. For example, going from 1 to
        ' 0 then disables prev through the check below.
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

        ' The bound 2 must match the last page that klik handles. Going from 1 to 2 disables next,
        ' so a further click cannot push strana past 2.
        If strana < 2 Then
            strana = strana + 1
            B_prev.Enabled = True
        End If

        If strana = 2 Then
            B_next.Enabled = False
        End If

        klik()
    End Sub

    ''' <summary>
    ''' Page 2 reuses the page 0 picture. Any strana outside 0 to 2 changes nothing.
    ''' </summary>
    Public Sub klik()

        If strana = 0 Then
            RTB1.Rtf = My.Resources.Resource1.Konflikty_00
            PB1.BackgroundImage = My.Resources.Resource1.Znicene_domy
        End If

        If strana = 1 Then
            RTB1.Rtf = My.Resources.Resource1.Konflikty_01
            PB1.BackgroundImage = My.Resources.Resource1.IzPa
        End If

        If strana = 2 Then
            RTB1.Rtf = My.Resources.Resource1.Konflikty_02
            PB1.BackgroundImage = My.Resources.Resource1.Znicene_domy
        End If

    End Sub

End Class

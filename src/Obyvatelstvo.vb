''' <summary>
''' Shows a five-page text-and-picture viewer, tracking the current page index 0 to 4 in strana.
''' Load shows page 0 and disables the previous button. The previous and next handlers move strana
''' by one, switch the buttons at either end, then call Klik to load that page's RTF text and
''' background image. Closing the form, by Button1 or otherwise, shows Base again.
''' </summary>
Public Class Obyvatelstvo
    Dim strana As Integer
    Private Sub Obyvatelstvo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Base.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub Obyvatelstvo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strana = 0
        RTB1.Rtf = My.Resources.Resource1.Obyvatelstvo_00
        PB1.BackgroundImage = My.Resources.Resource1.lawren2

        ' Page 0 is the first page, so only forward movement is allowed at start.
        B_prev.Enabled = False
        B_next.Enabled = True
    End Sub
    Private Sub B_prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_prev.Click
        RTB1.Focus()
        ' The guard keeps strana from going below 0; B_prev is disabled once the first page is
        ' reached.
        If strana > 0 Then
            strana -= 1
            B_next.Enabled = True
        End If
        If strana = 0 Then B_prev.Enabled = False
        Klik()
    End Sub
    Private Sub B_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_next.Click
        RTB1.Focus()
        ' The limit 4 must match the last page handled in Klik; adding a page means raising both.
        If strana < 4 Then
            strana += 1
            B_prev.Enabled = True
        End If
        ' For example, clicking next on page 3 sets strana to 4 and disables next, so strana never
        ' reaches 5.
        If strana = 4 Then B_next.Enabled = False
        Klik()
    End Sub
    ''' <summary>
    ''' A strana outside 0 to 4 leaves the shown page unchanged.
    ''' </summary>
    Sub Klik()
        ' Each If is tested separately, but a single strana value matches at most one of them.
        If strana = 0 Then
            RTB1.Rtf = My.Resources.Resource1.Obyvatelstvo_00
            PB1.BackgroundImage = My.Resources.Resource1.lawren2
        End If
        If strana = 1 Then
            RTB1.Rtf = My.Resources.Resource1.Obyvatelstvo_01
            PB1.BackgroundImage = My.Resources.Resource1.Berber
        End If
        If strana = 2 Then
            RTB1.Rtf = My.Resources.Resource1.Obyvatelstvo_02
            PB1.BackgroundImage = My.Resources.Resource1.quran_2
        End If
        If strana = 3 Then
            RTB1.Rtf = My.Resources.Resource1.Obyvatelstvo_03
            PB1.BackgroundImage = My.Resources.Resource1.turkyne
        End If
        If strana = 4 Then
            RTB1.Rtf = My.Resources.Resource1.Obyvatelstvo_04
            PB1.BackgroundImage = My.Resources.Resource1.petra
        End If
    End Sub
End Class

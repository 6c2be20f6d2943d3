''' <summary>
''' Shows the totals spravne and spatne, a whole-number percentage and a rating text when it loads,
''' and shows Base again whenever it closes.
''' </summary>
Public Class TestStatistika
    ''' <summary>
    ''' Stays 0 when both totals are zero, so the rating then falls in the lowest band.
    ''' </summary>
    Private uspesnost As Integer
    ''' <summary>
    ''' Runs for the button's Close and for any other way the form closes, so Base reappears either
    ''' way.
    ''' </summary>
    Private Sub TestStatistika_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Base.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub TestStatistika_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    
        L_pocet.Text = spravne + spatne
        L_spravne.Text = spravne
        L_spatne.Text = spatne

        If (spravne + spatne) > 0 Then
            ' The Single result is rounded when stored in the Integer: 2 of 3 gives 66.67, which
            ' is stored as 67.
            uspesnost = (spravne / (spravne + spatne)) * 100
            L_uspech.Text = uspesnost & " %"

        Else
            L_uspech.Text = "0 %"
        End If

        ' Bands are checked from the top down, and a value outside 0 to 100 matches none and
        ' leaves the rating text as it was.
        If uspesnost = 100 Then
            L_hodnoceni.Text = "Perfektní!"
        ElseIf uspesnost >= 75 And uspesnost < 100 Then
            L_hodnoceni.Text = "Nadprůměr"

        ElseIf uspesnost >= 50 And uspesnost < 75 Then

            L_hodnoceni.Text = "Průměrné"

        ElseIf uspesnost >= 25 And uspesnost < 50 Then

            L_hodnoceni.Text = "Podprůměrné"

        ElseIf uspesnost >= 0 And uspesnost < 25 Then

            L_hodnoceni.Text = "Mizerné!"

        End If
    End Sub
End Class

''' <summary>
''' Loads RTF text from the resources into a fixed-size window and shows Base again when it closes.
''' </summary>
Public Class Zdroje
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Base.Show()
    End Sub

    Private Sub Zdroje_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Size and button position are set in code at load, replacing any designer values.
        Me.Width = 1029
        Me.Height = 625
        Button1.Left = 861
        Button1.Top = 540
        RTB_zdroje.Rtf = My.Resources.Resource1.RTF_zdroje
    End Sub

    Private Sub Zdroje_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Base.Show()
    End Sub
End Class

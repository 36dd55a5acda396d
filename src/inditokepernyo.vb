Public Class inditokepernyo

    Private Sub inditokepernyo_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Visible = True
        Me.Opacity = 100
        ' Paints the splash now, as the three-second wait below blocks the UI thread.
        My.Application.DoEvents()
        Threading.Thread.Sleep(3000)
        Form1.Show()
        Me.Close()
    End Sub

End Class

Public Class inditokepernyo

    Private Sub inditokepernyo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = True
        Me.Opacity = 100
        ' Blocks the UI thread for three seconds while the splash shows.
        Threading.Thread.Sleep(3000)
        Form1.Show()
        Me.Close()
    End Sub

End Class

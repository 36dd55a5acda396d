''' <summary>
''' Holds the MySQL connection string that the other forms and tests open, and shows Form2 from its
''' menu item.
''' </summary>
Public Class Form1
    ' The local database that szerverek.sql creates.
    Public connStr As String = "server=localhost;user id=szerverek;password=szerverek;database=szerverek;charset=utf8mb4"

    Private Sub SzerverekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SzerverekToolStripMenuItem.Click
        Form2.Show()
    End Sub
End Class

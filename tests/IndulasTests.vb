''' <summary>
''' Checks startup: the splash hands over to Form1, Form1's menu opens Form2, and Form2 lists every
''' stored row translated and sorted by name.
''' </summary>
Public Class IndulasTests
    Inherits Adatbazis

    <Fact>
    Public Sub Splash_OpensForm1AndCloses()
        Dim splash = My.MyProject.Forms.inditokepernyo, festve = False
        AddHandler splash.Paint, Sub() festve = True
        splash.Show()
        ' By the time Show returns, it must already have painted and disposed the splash and shown
        ' Form1, since the test does not wait in between.
        Assert.True(festve)
        Assert.True(splash.IsDisposed)
        Assert.True(My.MyProject.Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub Form1_MenuItemOpensForm2()
        My.MyProject.Forms.Form1.Show()
        My.MyProject.Forms.Form1.SzerverekToolStripMenuItem.PerformClick()
        Assert.True(My.MyProject.Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub Form2_ListsRowsTranslatedAndSorted()
        Beszur("teszt_b", "putty", "linux", "1", "0")
        Beszur("teszt_a", "web", "", "0", "1")
        My.MyProject.Forms.Form2.Show()

        Dim grid = My.MyProject.Forms.Form2.DataGridView1
        Assert.Equal(CInt(CLng(Vegrehajt("SELECT COUNT(*) FROM szerverek"))), grid.Rows.Count)
        ' lista is stored reversed, so teszt_b's lista "0" shows Igen like its aktiv "1"; the NULL
        ' link shows as an empty cell.
        Assert.Equal({"teszt_b", "10.0.0.1", "Putty", "root", "titok", "", "Linux", "Igen", "Nem", "Igen", "Igen"}, Sor("teszt_b"))
        Assert.Equal({"teszt_a", "10.0.0.1", "Böngésző", "root", "titok", "", "Egyéb", "Igen", "Nem", "Nem", "Nem"}, Sor("teszt_a"))
        Dim nevek = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value.ToString()).ToList()
        ' teszt_a was inserted last, yet it must come first.
        Assert.True(nevek.IndexOf("teszt_a") < nevek.IndexOf("teszt_b"))
    End Sub
End Class

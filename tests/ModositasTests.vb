''' <summary>
''' Drives Form2's toolbar and the new and edit forms as a user would, checking both the stored
''' codes and the grid. Each test seeds rows with Beszur, selects a row by its name and clicks a
''' button; afterwards the grid must match the table.
''' </summary>
Public Class ModositasTests
    Inherits Adatbazis

    Private ReadOnly Property Form2 As Form2
        Get
            Return My.MyProject.Forms.Form2
        End Get
    End Property

    ''' <summary>
    ''' CONCAT_WS keeps empty strings, so an empty oprendszer gives '||'; no matching row gives
    ''' Nothing.
    ''' </summary>
    Private Function Tarolt(szerver As String) As String
        Return CStr(Vegrehajt("SELECT CONCAT_WS('|', program, oprendszer, aktiv, lista, gyorsindito, szerveres, ip) FROM szerverek WHERE szerver = @0", szerver))
    End Function

    ''' <summary>
    ''' Selects the row that the next button click acts on; First throws if the name is not in the
    ''' grid.
    ''' </summary>
    Private Sub Kivalaszt(szerver As String)
        Form2.DataGridView1.CurrentCell = Form2.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value.ToString() = szerver).Cells(0)
    End Sub

    ''' <summary>
    ''' The grid must have the same row count as the table and no duplicate names, so a refresh
    ''' neither missed a change nor appended rows twice.
    ''' </summary>
    Private Sub AssertGridAsTable()
        Dim nevek = Form2.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value.ToString())
        Assert.Equal(CLng(Vegrehajt("SELECT COUNT(*) FROM szerverek")), nevek.Count())
        Assert.Equal(nevek.Count(), nevek.Distinct().Count())
    End Sub

    <Fact>
    Public Sub Uj_InsertsStoredCodesAndRefreshesGrid()
        Beszur("teszt_alfa", "putty", "linux", "1", "0")
        Form2.Show()
        Form2.ToolStripButton1.PerformClick()
        Dim uj = My.MyProject.Forms.szerveruj
        uj.TextBoxSzerver.Text = "teszt_gamma"
        uj.TextBoxIp.Text = "10.0.0.3"
        uj.ComboBoxProgram.Text = "Távoli asztal"
        uj.ComboBoxOprendszer.Text = "Windows"
        uj.ComboBoxAktiv.Text = "Igen"
        uj.ComboBoxLista.Text = "Igen"
        uj.ComboBoxGyorsindito.Text = "Nem"
        uj.ComboBoxSzerveres.Text = "Nem"
        uj.ButtonMentes.PerformClick()

        Assert.True(uj.IsDisposed)
        ' kod turns Távoli asztal into mstsc, aktiv Igen into 1, and lista Igen into 0.
        Assert.Equal("mstsc|windows|1|0|0|0|10.0.0.3", Tarolt("teszt_gamma"))
        Assert.Equal("Távoli asztal", Sor("teszt_gamma")(2))
        AssertGridAsTable()
    End Sub

    <Fact>
    Public Sub Modositas_UpdatesRowUnderItsOldNameAndKeepsUnlistedCodes()
        Beszur("teszt_e", "ssh", "linux", "1", "0")
        Form2.Show()
        Kivalaszt("teszt_e")
        Form2.ToolStripButton2.PerformClick()
        Dim modositas = My.MyProject.Forms.szervermodositas
        Assert.Equal("Linux", modositas.ComboBoxOprendszer.Text)
        modositas.TextBoxSzerver.Text = "teszt_f"
        modositas.ComboBoxOprendszer.Text = "Egyéb"
        modositas.ComboBoxLista.Text = "Nem"
        modositas.ButtonMentes.PerformClick()

        Assert.Null(Tarolt("teszt_e"))
        ' The UPDATE finds the row by its old name in regi. ssh, which kod leaves alone, is stored
        ' unchanged, Egyéb is stored as an empty string and lista Nem as 1.
        Assert.Equal("ssh||1|1|0|1|10.0.0.1", Tarolt("teszt_f"))
        Assert.Null(Sor("teszt_e"))
        Assert.Equal("Egyéb", Sor("teszt_f")(6))
        AssertGridAsTable()
    End Sub

    <Fact>
    Public Sub Torles_DeletesSelectedRowAfterMessage()
        Beszur("teszt_d", "web", "aix", "1", "0")
        Beszur("teszt_m", "web", "aix", "1", "0")
        Form2.Show()
        Kivalaszt("teszt_d")
        ' Exactly one message box appears, and teszt_m shows that only the selected row is
        ' deleted.
        Assert.Equal(1, Uzenetekkel(Sub() Form2.ToolStripButton3.PerformClick()))

        Assert.Null(Tarolt("teszt_d"))
        Assert.Null(Sor("teszt_d"))
        Assert.NotNull(Sor("teszt_m"))
        AssertGridAsTable()
    End Sub

    <Fact>
    Public Sub Mentes_RefusesEmptyName()
        Form2.Show()
        Form2.ToolStripButton1.PerformClick()
        Dim uj = My.MyProject.Forms.szerveruj
        uj.ComboBoxAktiv.Text = "Igen"
        Dim elotte = Vegrehajt("SELECT COUNT(*) FROM szerverek")
        Assert.Equal(1, Uzenetekkel(Sub() uj.ButtonMentes.PerformClick()))

        Assert.Equal(elotte, Vegrehajt("SELECT COUNT(*) FROM szerverek"))
        ' The empty name is refused before any connection opens, so nothing is stored and the form
        ' stays open.
        Assert.False(uj.IsDisposed)
    End Sub
End Class

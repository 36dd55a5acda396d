' Lists the rows of the szerverek MySQL table in an eleven-column grid and lets the user open the
' add form, open the edit form for the selected row, or delete that row. lekerdezes reads every
' row, turns stored codes such as "0"/"1" or "mstsc" into Hungarian display text and fills the
' grid. It runs once on load and again after each delete. The public string fields are shared
' state: lekerdezes uses them as per-row scratch values, and the double-click and edit-button
' handlers fill them from the selected row's cells just before showing szervermodositas. The
' grid's column order, the array built for each row and the cell indexes read back must all agree.
Imports MySql.Data.MySqlClient
Public Class Form2
    ''' <summary>
    ''' Holds the SQL text for the most recent lekerdezes call. The delete handler builds its own
    ''' command and does not use it.
    ''' </summary>
    Dim query As String = ""
    Public szerver As String = ""
    Public ip As String = ""
    Public username As String = ""
    Public password As String = ""
    Public program As String = ""
    Public lista As String = ""
    Public link As String = ""
    Public oprendszer As String = ""
    Public szerveres As String = ""
    Public gyorsindito As String = ""
    Public aktiv As String = ""
    ''' <summary>
    ''' Row counter reset by each lekerdezes call.
    ''' </summary>
    Dim szamlalo As Integer = 0
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Column positions 0 to 10 set here are the indexes that the row array and the cell reads
        ' in the handlers rely on. A new column must be added to all three.
        DataGridView1.Columns.Add("1", "Szerver neve")
        DataGridView1.Columns(0).Width = 140

        DataGridView1.Columns.Add("2", "IP címe")
        DataGridView1.Columns(1).Width = 100

        DataGridView1.Columns.Add("2", "Távoli bejeletkezés")
        DataGridView1.Columns(2).Width = 120

        DataGridView1.Columns.Add("2", "Felhsználói név")
        DataGridView1.Columns(3).Width = 130

        DataGridView1.Columns.Add("2", "Jelszó")
        DataGridView1.Columns(4).Width = 110

        DataGridView1.Columns.Add("2", "Webhez link")
        DataGridView1.Columns(5).Width = 230

        DataGridView1.Columns.Add("2", "Oprendszer")
        DataGridView1.Columns(6).Width = 100

        DataGridView1.Columns.Add("2", "Szerveresbe")
        DataGridView1.Columns(7).Width = 100

        DataGridView1.Columns.Add("2", "Melnezo QL 2012-be")
        DataGridView1.Columns(8).Width = 140

        DataGridView1.Columns.Add("2", "QL2012 Blade csoportba")
        DataGridView1.Columns(9).Width = 150

        DataGridView1.Columns.Add("2", "Aktív szerver")
        DataGridView1.Columns(10).Width = 95

        ' Runs only after all eleven columns exist, because Rows.Add with an eleven-element array
        ' needs that many columns.
        lekerdezes()
    End Sub

    ''' <summary>
    ''' Shows one grid row per row of szerverek.
    ''' </summary>
    Sub lekerdezes()
        DataGridView1.Rows.Clear()
        ' Starts at 1 and rises once per row read, so three rows leave it at 4.
        szamlalo = 1
        query = "SELECT * FROM szerverek"

        ' The connection string comes from Form1.connStr. A new connection is opened for each
        ' lekerdezes call and closed after the reader.
        Dim conn As New MySqlConnection(Form1.connStr), command As New MySqlCommand(query, conn)
        conn.Open()


        Dim dataReader As MySqlDataReader
        dataReader = command.ExecuteReader()

        While dataReader.Read
            ' szerver, gyorsindito, aktiv, lista, oprendszer and szerveres are read with GetString
            ' and no DBNull check, so those columns must hold values. ip, username, password,
            ' program and link fall back to "" when they are NULL.
            szerver = dataReader.GetString("szerver")
            If IsDBNull(dataReader.Item("ip")) Then
                ip = ""
            Else
                ip = dataReader.GetString("ip")
            End If

            If IsDBNull(dataReader.Item("username")) Then
                username = ""
            Else
                username = dataReader.GetString("username")
            End If

            If IsDBNull(dataReader.Item("password")) Then
                password = ""
            Else
                password = dataReader.GetString("password")
            End If

            If IsDBNull(dataReader.Item("program")) Then
                program = ""
            Else
                program = dataReader.GetString("program")
            End If


            gyorsindito = dataReader.GetString("gyorsindito")
            ' Codes other than "0" and "1" pass through unchanged. The same holds for every Select
            ' Case below.
            Select Case gyorsindito
                Case "0"
                    gyorsindito = "Nem"
                Case "1"
                    gyorsindito = "Igen"
            End Select

            aktiv = dataReader.GetString("aktiv")
            Select Case aktiv
                Case "0"
                    aktiv = "Nem"
                Case "1"
                    aktiv = "Igen"
            End Select

            ' A NULL program has already become "", which matches no case here, so it stays empty.
            ' An unlisted value such as "ssh" is shown as stored.
            Select Case program
                Case "web"
                    program = "Böngésző"
                Case "mstsc"
                    program = "Távoli asztal"
                Case "putty"
                    program = "Putty"
                Case "vnc"
                    program = "VNC"
            End Select

            lista = dataReader.GetString("lista")
            ' Unlike the other flags, lista shows "Igen" for "0" and "Nem" for "1".
            Select Case lista
                Case "0"
                    lista = "Igen"
                Case "1"
                    lista = "Nem"
            End Select

            If IsDBNull(dataReader.Item("link")) Then
                link = ""
            Else
                link = dataReader.GetString("link")
            End If

            oprendszer = dataReader.GetString("oprendszer")
            Select Case oprendszer
                Case "aix"
                    oprendszer = "Aix"
                ' An empty stored operating system is shown as "Egyéb".
                Case ""
                    oprendszer = "Egyéb"
                Case "linux"
                    oprendszer = "Linux"
                Case "windows"
                    oprendszer = "Windows"
            End Select

            szerveres = dataReader.GetString("szerveres")
            Select Case szerveres
                Case "0"
                    szerveres = "Nem"
                Case "1"
                    szerveres = "Igen"
            End Select

            ' Array order follows the columns: program goes to the remote-login column, gyorsindito
            ' to column 8 and lista to column 9.
            DataGridView1.Rows.Add(New String() {szerver, ip, program, username, password, link, oprendszer, szerveres, gyorsindito, lista, aktiv})

            ' Re-sorts by server name after every added row, so the grid ends in ascending name
            ' order whatever order the SELECT returns.
            DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            szamlalo += 1
        End While
        dataReader.Close()
        conn.Close()
    End Sub

    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        ' This reads back the translated text, e.g. "Távoli asztal" rather than "mstsc" and "Igen"
        ' rather than "1". Nothing happens when the grid has no rows.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The edit handler below fills the same fields from the same cells, so the double-click
        ' and the toolbar button open szervermodositas with identical state.
        szerver = DataGridView1.CurrentRow.Cells(0).Value.ToString()
        ip = DataGridView1.CurrentRow.Cells(1).Value.ToString()
        program = DataGridView1.CurrentRow.Cells(2).Value.ToString()
        username = DataGridView1.CurrentRow.Cells(3).Value.ToString()
        password = DataGridView1.CurrentRow.Cells(4).Value.ToString()
        link = DataGridView1.CurrentRow.Cells(5).Value.ToString()
        oprendszer = DataGridView1.CurrentRow.Cells(6).Value.ToString()
        szerveres = DataGridView1.CurrentRow.Cells(7).Value.ToString()
        gyorsindito = DataGridView1.CurrentRow.Cells(8).Value.ToString()
        lista = DataGridView1.CurrentRow.Cells(9).Value.ToString()
        aktiv = DataGridView1.CurrentRow.Cells(10).Value.ToString()
        szervermodositas.Show()
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Opens the new-server form. The grid is not reloaded here.
        szerveruj.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Does the same as the double-click handler: it copies the selected row's display text
        ' into the public fields, then shows szervermodositas.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        szerver = DataGridView1.CurrentRow.Cells(0).Value.ToString()
        ip = DataGridView1.CurrentRow.Cells(1).Value.ToString()
        program = DataGridView1.CurrentRow.Cells(2).Value.ToString()
        username = DataGridView1.CurrentRow.Cells(3).Value.ToString()
        password = DataGridView1.CurrentRow.Cells(4).Value.ToString()
        link = DataGridView1.CurrentRow.Cells(5).Value.ToString()
        oprendszer = DataGridView1.CurrentRow.Cells(6).Value.ToString()
        szerveres = DataGridView1.CurrentRow.Cells(7).Value.ToString()
        gyorsindito = DataGridView1.CurrentRow.Cells(8).Value.ToString()
        lista = DataGridView1.CurrentRow.Cells(9).Value.ToString()
        aktiv = DataGridView1.CurrentRow.Cells(10).Value.ToString()
        szervermodositas.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The message box only informs the user. The delete below runs once the box is dismissed.
        MsgBox(DataGridView1.CurrentRow.Cells(0).Value.ToString() + " szerver törlésre kerül!", MsgBoxStyle.Question)
        ' Deletes by name taken from column 0, passed as a parameter. Every table row with that
        ' szerver value is removed.
        Dim conn As New MySqlConnection(Form1.connStr), command As New MySqlCommand("DELETE FROM szerverek WHERE szerver = @szerver", conn)
        command.Parameters.AddWithValue("@szerver", DataGridView1.CurrentRow.Cells(0).Value.ToString())
        conn.Open()
        command.ExecuteNonQuery()
        conn.Close()
        ' Reloads the grid from the database so the deleted row disappears.
        lekerdezes()
    End Sub
End Class

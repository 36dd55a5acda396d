Imports MySql.Data.MySqlClient
''' <summary>
''' Adds a server to szerverek. szervermodositas inherits the form and saves with an UPDATE.
''' </summary>
Public Class szerveruj
    ' szervermodositas sets its UPDATE here, and the name of the row it updates in regi.
    Protected query As String = "INSERT INTO szerverek (szerver, ip, username, password, program, gyorsindito, aktiv, lista, link, oprendszer, szerveres) VALUES (@szerver, @ip, @username, @password, @program, @gyorsindito, @aktiv, @lista, @link, @oprendszer, @szerveres)"
    Protected regi As String = ""

    ''' <summary>
    ''' The stored code of a value as Form2.lekerdezes shows it, the reverse of its translation;
    ''' for lista Igen is "0". A value that it does not translate is stored as it is.
    ''' </summary>
    Public Shared Function kod(ByVal ertek As String, Optional ByVal lista As Boolean = False) As String
        Select Case ertek
            Case "Igen"
                Return If(lista, "0", "1")
            Case "Nem"
                Return If(lista, "1", "0")
            Case "Böngésző"
                Return "web"
            Case "Távoli asztal"
                Return "mstsc"
            Case "Putty"
                Return "putty"
            Case "VNC"
                Return "vnc"
            Case "Aix"
                Return "aix"
            Case "Egyéb"
                Return ""
            Case "Linux"
                Return "linux"
            Case "Windows"
                Return "windows"
        End Select
        Return ertek
    End Function

    Private Sub ButtonMentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMentes.Click
        If TextBoxSzerver.Text.Trim() = "" Then
            MsgBox("Adja meg a szerver nevét!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim conn As New MySqlConnection(Form1.connStr), command As New MySqlCommand(query, conn)
        command.Parameters.AddWithValue("@szerver", TextBoxSzerver.Text)
        command.Parameters.AddWithValue("@ip", TextBoxIp.Text)
        command.Parameters.AddWithValue("@username", TextBoxUsername.Text)
        command.Parameters.AddWithValue("@password", TextBoxPassword.Text)
        command.Parameters.AddWithValue("@program", kod(ComboBoxProgram.Text))
        command.Parameters.AddWithValue("@gyorsindito", kod(ComboBoxGyorsindito.Text))
        command.Parameters.AddWithValue("@aktiv", kod(ComboBoxAktiv.Text))
        command.Parameters.AddWithValue("@lista", kod(ComboBoxLista.Text, True))
        command.Parameters.AddWithValue("@link", TextBoxLink.Text)
        command.Parameters.AddWithValue("@oprendszer", kod(ComboBoxOprendszer.Text))
        command.Parameters.AddWithValue("@szerveres", kod(ComboBoxSzerveres.Text))
        command.Parameters.AddWithValue("@regi", regi)
        conn.Open()
        command.ExecuteNonQuery()
        conn.Close()

        Form2.lekerdezes()
        Me.Close()
    End Sub
End Class

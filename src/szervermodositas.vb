''' <summary>
''' Edits the server whose fields Form2 holds: the inputs of szerveruj, saved with an UPDATE of the
''' row under the name the form was opened with.
''' </summary>
Public Class szervermodositas

    Private Sub szervermodositas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        query = "UPDATE szerverek SET szerver = @szerver, ip = @ip, username = @username, password = @password, program = @program, gyorsindito = @gyorsindito, aktiv = @aktiv, lista = @lista, link = @link, oprendszer = @oprendszer, szerveres = @szerveres WHERE szerver = @regi"
        regi = Form2.szerver
        TextBoxSzerver.Text = Form2.szerver
        TextBoxIp.Text = Form2.ip
        ComboBoxProgram.Text = Form2.program
        TextBoxUsername.Text = Form2.username
        TextBoxPassword.Text = Form2.password
        TextBoxLink.Text = Form2.link
        ComboBoxOprendszer.Text = Form2.oprendszer
        ComboBoxSzerveres.Text = Form2.szerveres
        ComboBoxGyorsindito.Text = Form2.gyorsindito
        ComboBoxLista.Text = Form2.lista
        ComboBoxAktiv.Text = Form2.aktiv
    End Sub
End Class

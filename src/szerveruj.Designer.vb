<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class szerveruj
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxSzerver = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxIp = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxProgram = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxUsername = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxLink = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxOprendszer = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBoxSzerveres = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBoxGyorsindito = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBoxLista = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBoxAktiv = New System.Windows.Forms.ComboBox()
        Me.ButtonMentes = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Szerver neve"
        '
        'TextBoxSzerver
        '
        Me.TextBoxSzerver.Location = New System.Drawing.Point(160, 15)
        Me.TextBoxSzerver.Name = "TextBoxSzerver"
        Me.TextBoxSzerver.Size = New System.Drawing.Size(220, 21)
        Me.TextBoxSzerver.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "IP címe"
        '
        'TextBoxIp
        '
        Me.TextBoxIp.Location = New System.Drawing.Point(160, 45)
        Me.TextBoxIp.Name = "TextBoxIp"
        Me.TextBoxIp.Size = New System.Drawing.Size(220, 21)
        Me.TextBoxIp.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Távoli bejelentkezés"
        '
        'ComboBoxProgram
        '
        Me.ComboBoxProgram.Items.AddRange(New Object() {"Böngésző", "Távoli asztal", "Putty", "VNC"})
        Me.ComboBoxProgram.Location = New System.Drawing.Point(160, 75)
        Me.ComboBoxProgram.Name = "ComboBoxProgram"
        Me.ComboBoxProgram.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxProgram.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Felhasználói név"
        '
        'TextBoxUsername
        '
        Me.TextBoxUsername.Location = New System.Drawing.Point(160, 105)
        Me.TextBoxUsername.Name = "TextBoxUsername"
        Me.TextBoxUsername.Size = New System.Drawing.Size(220, 21)
        Me.TextBoxUsername.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Jelszó"
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Location = New System.Drawing.Point(160, 135)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.Size = New System.Drawing.Size(220, 21)
        Me.TextBoxPassword.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Webhez link"
        '
        'TextBoxLink
        '
        Me.TextBoxLink.Location = New System.Drawing.Point(160, 165)
        Me.TextBoxLink.Name = "TextBoxLink"
        Me.TextBoxLink.Size = New System.Drawing.Size(220, 21)
        Me.TextBoxLink.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 198)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Oprendszer"
        '
        'ComboBoxOprendszer
        '
        Me.ComboBoxOprendszer.Items.AddRange(New Object() {"Aix", "Linux", "Windows", "Egyéb"})
        Me.ComboBoxOprendszer.Location = New System.Drawing.Point(160, 195)
        Me.ComboBoxOprendszer.Name = "ComboBoxOprendszer"
        Me.ComboBoxOprendszer.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxOprendszer.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Szerveresbe"
        '
        'ComboBoxSzerveres
        '
        Me.ComboBoxSzerveres.Items.AddRange(New Object() {"Igen", "Nem"})
        Me.ComboBoxSzerveres.Location = New System.Drawing.Point(160, 225)
        Me.ComboBoxSzerveres.Name = "ComboBoxSzerveres"
        Me.ComboBoxSzerveres.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxSzerveres.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 258)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Melnezo QL 2012-be"
        '
        'ComboBoxGyorsindito
        '
        Me.ComboBoxGyorsindito.Items.AddRange(New Object() {"Igen", "Nem"})
        Me.ComboBoxGyorsindito.Location = New System.Drawing.Point(160, 255)
        Me.ComboBoxGyorsindito.Name = "ComboBoxGyorsindito"
        Me.ComboBoxGyorsindito.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxGyorsindito.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "QL2012 Blade csoportba"
        '
        'ComboBoxLista
        '
        Me.ComboBoxLista.Items.AddRange(New Object() {"Igen", "Nem"})
        Me.ComboBoxLista.Location = New System.Drawing.Point(160, 285)
        Me.ComboBoxLista.Name = "ComboBoxLista"
        Me.ComboBoxLista.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxLista.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 318)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Aktív szerver"
        '
        'ComboBoxAktiv
        '
        Me.ComboBoxAktiv.Items.AddRange(New Object() {"Igen", "Nem"})
        Me.ComboBoxAktiv.Location = New System.Drawing.Point(160, 315)
        Me.ComboBoxAktiv.Name = "ComboBoxAktiv"
        Me.ComboBoxAktiv.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxAktiv.TabIndex = 21
        '
        'ButtonMentes
        '
        Me.ButtonMentes.Location = New System.Drawing.Point(305, 345)
        Me.ButtonMentes.Name = "ButtonMentes"
        Me.ButtonMentes.Size = New System.Drawing.Size(75, 23)
        Me.ButtonMentes.TabIndex = 22
        Me.ButtonMentes.Text = "Mentés"
        '
        'szerveruj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 380)
        Me.Controls.Add(Me.ButtonMentes)
        Me.Controls.Add(Me.ComboBoxAktiv)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ComboBoxLista)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBoxGyorsindito)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ComboBoxSzerveres)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBoxOprendszer)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxLink)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxPassword)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxUsername)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBoxProgram)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxIp)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxSzerver)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "szerveruj"
        Me.Text = "Új szerver hozzáadása"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSzerver As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIp As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxProgram As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLink As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxOprendszer As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSzerveres As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGyorsindito As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLista As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAktiv As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonMentes As System.Windows.Forms.Button
End Class

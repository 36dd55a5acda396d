<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class szervermodositas
    Inherits szerveruj

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'szervermodositas
        '
        Me.Name = "szervermodositas"
        Me.Text = "Szerver módosítása"
        Me.ResumeLayout(False)

    End Sub
End Class

Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts and ends with no rows of its own in szerverek (their names begin with "teszt")
''' and no open forms; it reaches the database through the program's own Form1.connStr.
''' </summary>
Public MustInherit Class Adatbazis
    Implements IDisposable

    Protected Sub New()
        Torol()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Torol()
    End Sub

    Private Sub Torol()
        Vegrehajt("DELETE FROM szerverek WHERE szerver LIKE 'teszt%'")
    End Sub

    ''' <summary>Runs sql with its values as the parameters @0, @1, ...</summary>
    Protected Shared Function Vegrehajt(sql As String, ParamArray ertekek As Object()) As Object
        Using conn As New MySqlConnection(My.MyProject.Forms.Form1.connStr), command As New MySqlCommand(sql, conn)
            For i = 0 To ertekek.Length - 1
                command.Parameters.AddWithValue("@" & i, ertekek(i))
            Next
            conn.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Protected Shared Sub Beszur(szerver As String, program As String, oprendszer As String, aktiv As String, lista As String)
        Vegrehajt("INSERT INTO szerverek VALUES (@0, '10.0.0.1', 'root', 'titok', @1, '0', @3, @4, NULL, @2, '1')",
                  szerver, program, oprendszer, aktiv, lista)
    End Sub

    ''' <summary>Runs katt and closes each message box that it shows; returns how many there were.</summary>
    Protected Shared Function Uzenetekkel(katt As Action) As Integer
        Dim db = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.Modal Then f.Close() : db += 1
                                       Next
                                   End Sub
            timer.Start()
            katt()
        End Using
        Return db
    End Function

    ''' <summary>The grid's cells of the row whose name is szerver, or Nothing.</summary>
    Protected Shared Function Sor(szerver As String) As String()
        For Each row As DataGridViewRow In My.MyProject.Forms.Form2.DataGridView1.Rows
            If row.Cells(0).Value.ToString() = szerver Then
                Return row.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value.ToString()).ToArray()
            End If
        Next
        Return Nothing
    End Function
End Class

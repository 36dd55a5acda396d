Public Class szervermodositas

End Class

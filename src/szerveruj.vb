Public Class szerveruj

End Class

Public Class ShowPeriodeForm
End Class

Public Class InfoMutasiForm
End Class

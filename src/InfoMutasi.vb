Public Class InfoMutasi
End Class

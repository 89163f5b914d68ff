Public Class InfoBeliForm
End Class

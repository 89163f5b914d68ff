Public Class PembayaranForm
End Class

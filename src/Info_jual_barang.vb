Public Class Info_jual_barang
End Class

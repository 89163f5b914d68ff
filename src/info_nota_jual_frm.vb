Public Class info_nota_jual_frm
End Class

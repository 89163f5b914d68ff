''' <summary>
''' Grid pairing stock codes (Kode Stok) with names (Nama Stok).
''' </summary>
Public Class StokAliasFrm
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub
End Class

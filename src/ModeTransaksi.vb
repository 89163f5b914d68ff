''' <summary>
''' The kind of a transaction, stored as nota.kodetransaksi and detailnota.kodetransaksi.
''' </summary>
Public Enum ModeTransaksi
    Penjualan = 1
    Pembelian = 2
    ReturPembelian = 3
    Mutasi = 4
End Enum

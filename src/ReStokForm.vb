' Rebuilds the stock-card tables and the per-location stock counters in masterbrg by replaying
' transaction history. On load, detail rows joined to their nota headers are fetched on a
' background task into DGBeli. The rebuild button empties kartustok2 to kartustok4, zeroes stok2
' to stok4, then replays each grid row through one of three helpers chosen by the transaction code
' in column 1. Each helper takes the date, reference, item code and quantity from grid columns 0,
' 2, 3 and 4, writes a card entry through StokClass, and adjusts the matching stok column.
Imports MySql.Data.MySqlClient

Public Class ReStokForm
    Dim kodeT() As Integer = {2, 4, 1, 3}
    Private Sub StokMutai(ByVal baris As Integer, ByVal lokasi As Integer)
        Dim St As New StokClass
        With DGBeli
            St.TGl = .Item(0, baris).Value
            St.FNoReferensi = .Item(2, baris).Value
            St.FKodeBrg = .Item(3, baris).Value
            St.FKeluar = .Item(4, baris).Value
            St.FHargaPokok = 0
            ' Transfer rows are booked as outgoing from location 2, whatever lokasi is passed.
            St.InsertKeluarR(2) 'kartustok2 keluar
            Dim Comn As New MySqlCommand
            Comn.CommandText = "Update masterbrg SET stok2=stok2-@qty where kodebrg=@kode"
            ' The update borrows StokClass's connection, so it has to run before CloseKoneksi is
            ' called below.
            Comn.Connection = St.MySqlKoneksi
            Comn.Parameters.AddWithValue("qty", .Item(4, baris).Value)
            Comn.Parameters.AddWithValue("kode", DGBeli.Item(3, baris).Value)
            Comn.ExecuteNonQuery()
            St.CloseKoneksi()
            St = Nothing
        End With
    End Sub

    Private Sub StokBeli(ByVal baris As Integer, ByVal lokasi As Integer)
        Dim St As New StokClass
        With DGBeli
            St.TGl = .Item(0, baris).Value
            St.FNoReferensi = .Item(2, baris).Value
            St.FKodeBrg = .Item(3, baris).Value
            St.FMasuk = .Item(4, baris).Value
            St.FHargaPokok = 0
            St.InsertMasukR(lokasi)
            Dim Comn As New MySqlCommand
            ' The location number is formatted into the column name, while only the values are
            ' parameters. For example, lokasi 2 gives "stok2=stok2+@qty".
            Comn.CommandText = String.Format("Update masterbrg SET stok{0}=stok{1}+@qty where kodebrg=@kode", lokasi, lokasi)
            Comn.Connection = St.MySqlKoneksi
            Comn.Parameters.AddWithValue("qty", .Item(4, baris).Value)
            Comn.Parameters.AddWithValue("kode", DGBeli.Item(3, baris).Value)
            Comn.ExecuteNonQuery()
            St.CloseKoneksi()
            St = Nothing
        End With
    End Sub


    Private Sub stokJual(ByVal baris, ByVal lokasi)
        Dim St As New StokClass
        With DGBeli
            St.TGl = .Item(0, baris).Value
            St.FNoReferensi = .Item(2, baris).Value
            St.FKodeBrg = .Item(3, baris).Value
            St.FKeluar = .Item(4, baris).Value
            St.FHargaPokok = 0
            St.InsertKeluarR(lokasi)
            Dim Comn As New MySqlCommand
            ' Sales rows subtract the quantity from the chosen location's counter, mirroring the
            ' outgoing card entry.
            Comn.CommandText = String.Format("Update masterbrg SET stok{0}=stok{1}-@qty where kodebrg=@kode", lokasi, lokasi)
            Comn.Connection = St.MySqlKoneksi
            Comn.Parameters.AddWithValue("qty", .Item(4, baris).Value)
            Comn.Parameters.AddWithValue("kode", DGBeli.Item(3, baris).Value)
            Comn.ExecuteNonQuery()
            St.CloseKoneksi()
            St = Nothing
        End With
    End Sub

    Private Async Sub ReStokForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Loading Semua Transaksi..."
        With DGBeli
            .DataSource = Await Task.Run(Function() LoadTransaksi())
        End With
        ' The maximum is set to the last row index, because the loop sets Value to X and reaches
        ' the end of the bar on the final row.
        ProgressBar1.Maximum = DGBeli.Rows.Count - 1
        Me.Text = "Data Berhasil Diambil Siap ReStok Kartu Stok"
    End Sub

    Private Async Function LoadTransaksi() As Task(Of DataTable)
        Dim dtT As New DataTable
        ' Only notas whose kunci ends in 2 are read, and rows without an item code are dropped.
        ' The inner join also drops items missing from masterbrg. Ordering by item and date
        ' replays each item's movements in time order.
        Dim SQL As String = "SELECT b.tgl , a.kodetransaksi,a.kunci, a.kodebrg, a.qty,a.s_lokasi,s_value  FROM detailnota a 
                inner JOIN nota b ON a.kunci=b.kunci inner join masterbrg c ON a.kodebrg=c.kodebrg WHERE 
					 RIGHT(b.kunci,1)=2 AND a.kodebrg!='' ORDER BY  a.kodebrg,b.tgl"
        dtT.Load(Await MySqlHelper.ExecuteReaderAsync(varConString, SQL))
        Return dtT
    End Function

    Private Async Sub btnReStok_Click(sender As Object, e As EventArgs) Handles btnReStok.Click
        If MessageBox.Show("Restok artinya Meyebabkan data kartu Stok terhapus, anda yakin", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Dim i As Integer
            ' The cards are emptied first so that replayed entries are not added on top of old
            ' ones.
            For i = 2 To 4
                MySqlHelper.ExecuteNonQuery(varConString, String.Format("TRUNCATE kartustok{0}", i))
            Next
            ' Counters start at zero, so the replayed quantities alone decide the final stock.
            MySqlHelper.ExecuteNonQuery(varConString, "update masterbrg set stok2=0,stok3=0,stok4=0 ")
            Dim lokasi As Integer = 2
            With DGBeli
                For X As Integer = 0 To DGBeli.Rows.Count - 1
                    ' Code 2 adds stock, codes 4, 1 and 3 subtract it, and any other code is
                    ' skipped while the progress bar still advances.
                    Select Case DGBeli.Item(1, X).Value
                        Case 2
                            ' Each row is awaited before the next starts, so rows apply in grid
                            ' order and the form stays responsive.
                            Await Task.Run(Sub() StokBeli(X, lokasi))
                        Case 4
                            Await Task.Run(Sub() StokMutai(X, lokasi))
                        Case 1
                            Await Task.Run(Sub() stokJual(X, lokasi))
                        Case 3
                            Await Task.Run(Sub() stokJual(X, lokasi))
                    End Select
                    ProgressBar1.Value = X
                Next
                For l = 0 To 500
                Next
            End With
            MessageBox.Show("ReStok-Berhasil")
        End If
    End Sub


End Class

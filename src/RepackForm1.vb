''' <summary>
''' Repack: one item is taken out of stock and another put in, at the store's own location
''' (Company.idToko), under one kind-5 note.
''' </summary>
Public Class RepackForm1
    ''' <summary>
    ''' Both helper objects are disposed in FormClosed, together with the form itself.
    ''' </summary>
    Private Transaksi As New JualClass
    Private MasterBrg As New BarangClass

    Private Sub RepackForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MulaiRepack()
    End Sub

    Private Sub MulaiRepack()
        ' The key shown here is only for display. The save calls KunciTransaksi(5) again and
        ' writes the key it gets at that moment.
        NomerNotaTxt.Text = Transaksi.KunciTransaksi(5)
        KeteranganTxt.Text = ""
        kodeKurangTxt.Text = ""
        namaKurangTxt.Text = ""
        satuanKurang.Text = ""
        qtyKurangTxt.Text = 1
        kodeTambahTxt.Text = ""
        namaTambahTxt.Text = ""
        satuanTambah.Text = ""
        qtyTambahTxt.Text = 1
        kodeKurangTxt.Focus()
    End Sub

    Private Sub RepackForm1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F6 Then
            SimpanBtn.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Enter looks the code up; F3, or Enter on an empty code, opens CariKurang.
    ''' </summary>
    Private Sub kodeKurangTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles kodeKurangTxt.KeyDown
        ' F3, or Enter on an empty code, opens the search dialog. Focus then moves to the qty box
        ' whether or not an item was picked; an empty name is caught by the check in the save.
        If e.KeyCode = Keys.F3 Or (e.KeyCode = Keys.Enter And kodeKurangTxt.Text = "") Then
            CariKurang.ShowDialog()
            qtyKurangTxt.Focus()
        ElseIf e.KeyCode = Keys.Enter Then
            ' Focus moves on only when the code is found. Otherwise CariKode has cleared the code
            ' box, so focus stays there for another try.
            If CariKode(kodeKurangTxt, namaKurangTxt, satuanKurang) Then qtyKurangTxt.Focus()
        End If
    End Sub

    Private Sub kodeTambahTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles kodeTambahTxt.KeyDown
        If e.KeyCode = Keys.F3 Or (e.KeyCode = Keys.Enter And kodeTambahTxt.Text = "") Then
            cariTambah.ShowDialog()
            qtyTambahTxt.Focus()
        ElseIf e.KeyCode = Keys.Enter Then
            If CariKode(kodeTambahTxt, namaTambahTxt, satuanTambah) Then qtyTambahTxt.Focus()
        End If
    End Sub

    Private Sub qtyKurangTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles qtyKurangTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            kodeTambahTxt.Focus()
        End If
    End Sub

    Private Sub qtyTambahTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles qtyTambahTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SimpanBtn.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Both sides share this lookup. On a hit it fills the name and unit. On a miss it warns and
    ''' clears the code but leaves the name box as it was. The result is whatever Cari left in
    ''' CariKetemu.
    ''' </summary>
    Private Function CariKode(kode As TextBox, nama As TextBox, satuan As TextBox) As Boolean
        MasterBrg.Cari(kode.Text, "")
        If MasterBrg.CariKetemu Then
            nama.Text = MasterBrg.FNamaBarang
            satuan.Text = MasterBrg.FSatuan
        Else
            MessageBox.Show("Kode Barang Tidak DiTemukan Gunakan [F3]", "Kode Barang Tidak ada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            kode.Text = ""
        End If
        Return MasterBrg.CariKetemu
    End Function

    ''' <summary>
    ''' Writes the header through RepackIns, then the item taken out with a negative qty (booked
    ''' as outgoing) and the item put in, through Repackdetail.
    ''' </summary>
    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        ' Both items must have a name, which a lookup fills in, and both quantities must be
        ' numeric. Zero and negative quantities pass this check.
        If namaKurangTxt.Text = "" Or namaTambahTxt.Text = "" Or Not IsNumeric(qtyKurangTxt.Text) Or Not IsNumeric(qtyTambahTxt.Text) Then
            MessageBox.Show("Isi dulu barang yang dikurangi dan ditambah beserta qty-nya", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show("Simpan Repack", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            Transaksi.FKunciTran = Transaksi.KunciTransaksi(5)
            Transaksi.FCustomer = ""
            Transaksi.FKeterangan = KeteranganTxt.Text
            Transaksi.FUserId = LoginName
            Transaksi.FNoPeriode = 0
            Transaksi.Lokasi = Transaksi.Company.idToko
            Transaksi.RepackIns()

            Transaksi.DFNoUrut = 1
            Transaksi.DFKodeBrg = kodeKurangTxt.Text
            Transaksi.DFQty = -CDbl(qtyKurangTxt.Text)
            Transaksi.Repackdetail()

            Transaksi.DFNoUrut = 2
            Transaksi.DFKodeBrg = kodeTambahTxt.Text
            Transaksi.DFQty = CDbl(qtyTambahTxt.Text)
            Transaksi.Repackdetail()
            Me.Cursor = Cursors.Default
            ' The reset fetches a fresh key and clears both sides for the next repack.
            MulaiRepack()
        End If
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Close()
    End Sub

    Private Sub RepackForm1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The helpers are disposed first, then the form itself, so the next open builds everything
        ' anew.
        Transaksi.Dispose()
        MasterBrg.Dispose()
        Dispose()
    End Sub
End Class

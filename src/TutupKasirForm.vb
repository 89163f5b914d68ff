''' <summary>
''' Closes a cashier period. Entering a period number loads its sales and expense totals through
''' RekapClass and its opening cash from periodekasir, then computes the expected cash. Typing the
''' handed-over and kept amounts recalculates the difference from that expected figure. On
''' confirmation, the period row is marked CLOSED and its sales total and handed-over amount are
''' saved. The period should be loaded before the amounts are typed, because the difference is taken
''' from the stored expected value.
''' </summary>
Public Class TutupKasirForm
    Dim Pkasir As New PeriodeKasirClass
    Dim Rekap As New RekapClass
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' These fields are shared between handlers. Only the period-number handler sets seharusnya, so
    ''' before a period is loaded the difference is taken from 0.
    ''' </summary>
    Dim seharusnya, setoran, untukkas, sisa As Decimal
    Private Sub NoPeriodeTxt_TextChanged(sender As Object, e As EventArgs) Handles NoPeriodeTxt.TextChanged
        'hitung total transaksi
        Rekap.TotalPerPeriode(NoPeriodeTxt.Text)
        Rekap.TotalKeluarPerPeriode(NoPeriodeTxt.Text)

        ' These totals are read after the Rekap calls for the same period number and also feed
        ' seharusnya below.
        TotalTransaksiTxt.Text = Rekap.FTotalTransaksiPerPeriode
        TotalKeluarTxt.Text = Rekap.FTotalPengeluaranPerPeriode
        ' This runs on every text change, so each keystroke in the period box queries the database
        ' again.
        Pkasir.FJumahAwalKas = MySql.Data.MySqlClient.MySqlHelper.ExecuteScalar(Pkasir.MySqlKoneksi, "Select jumlahawalkas from periodekasir where noperiode=@noperiode", New MySql.Data.MySqlClient.MySqlParameter("@noperiode", NoPeriodeTxt.Text))
        JumlahAwalKasTxt.Text = Pkasir.FJumahAwalKas
        ' Example: 500,000 opening + 2,000,000 sales - 300,000 paid out = 2,200,000.
        seharusnya = Convert.ToDecimal(Pkasir.FJumahAwalKas) + Convert.ToDecimal(Rekap.FTotalTransaksiPerPeriode) - Convert.ToDecimal(Rekap.FTotalPengeluaranPerPeriode)
        SeharusnyaTxt.Text = seharusnya
    End Sub
    Private Sub HitungSelisih()
        ' If a box is empty or holds text that cannot be read as a number, that variable is set to 0
        ' and Selisih is still recalculated.
        On Error Resume Next
        Decimal.TryParse(SetoranTxt.Text, setoran)
        Decimal.TryParse(SisaUntukKas.Text, untukkas)
        ' Example: 2,200,000 expected minus (2,150,000 handed over + 0 kept) gives 50,000 short.
        sisa = seharusnya - (setoran + untukkas)
        Selisih.Text = sisa
    End Sub
    Private Sub SetoranTxt_TextChanged(sender As Object, e As EventArgs) Handles SetoranTxt.TextChanged
        HitungSelisih()
    End Sub
    Private Sub SisaUntukKas_TextChanged(sender As Object, e As EventArgs) Handles SisaUntukKas.TextChanged
        HitungSelisih()
    End Sub

    Private Sub SetoranTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles SetoranTxt.KeyDown, SisaUntukKas.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control in both amount boxes.
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub simpan_btn_Click(sender As Object, e As EventArgs) Handles simpan_btn.Click
        'update data di table periodekasir
        If MessageBox.Show("Tutup Periode Kasir Sekarang", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Only status, totalpenjualan and setoran are written, while untukkas and the
            ' difference are only shown on screen.
            Dim d As New MySql.Data.MySqlClient.MySqlCommand("UPDATE periodekasir SET status='CLOSED',totalpenjualan=@totalpenjualan,setoran=@setoran Where noperiode=@noperiode", Pkasir.MySqlKoneksi)
            d.Parameters.AddWithValue("@totalpenjualan", Rekap.FTotalTransaksiPerPeriode)
            ' The amount stored is the one last parsed by HitungSelisih.
            d.Parameters.AddWithValue("@setoran", setoran)
            d.Parameters.AddWithValue("@noperiode", NoPeriodeTxt.Text)
            d.ExecuteNonQuery()
            MessageBox.Show("Peride Kasir Telah Ditutup", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
        End If

    End Sub

End Class

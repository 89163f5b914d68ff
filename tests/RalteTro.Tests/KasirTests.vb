''' <summary>
''' Cashier period: payouts (PengeluaranForm) and closing the till (TutupPeriodeForm → TutupKasirForm).
''' Periods are opened through PeriodeKasirClass and sales saved through JualClass, as the program does;
''' the periods a test opens are closed again at its end (never deleted: the next number is COUNT+1).
''' </summary>
Public Class KasirTests
    Inherits DbTest
    Implements IDisposable

    Private ReadOnly opened As New List(Of String)

    Private Function OpenPeriod(cash As Decimal) As String
        Dim p As New PeriodeKasirClass
        p.FUserId = "KASIR1"
        p.FJumahAwalKas = cash
        p.MulaiPeriode()
        opened.Add(p.FTransaksiAktif)
        Return p.FTransaksiAktif
    End Function

    ' A sale's note header, with the fields JualForm gives JualClass; only nota.tagihan counts for the till.
    Private Sub Sale(period As String, tagihan As Decimal)
        Dim j As New JualClass
        j.Lokasi = "1"
        j.FKunciTran = "KT5." & Guid.NewGuid().ToString("N").Substring(0, 20)
        j.FCustomer = "KT5 UMUM"
        j.FKeterangan = ""
        j.FNoPeriode = period
        j.FUserId = "KASIR1"
        j.FTagihanNota = tagihan
        j.NewTrans(1)
    End Sub

    Private Sub Payout(period As String, jumlah As Decimal)
        MySqlHelper.ExecuteNonQuery(varConString, "Insert Into pengeluarankasir SET noperiode=@p,keterangan='KT5 keluar',jumlah=@j,nomor=1",
                                    New MySqlParameter("@p", period), New MySqlParameter("@j", jumlah))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Exec("Delete From pengeluarankasir Where keterangan Like 'KT5 %'")
        ' The next sale key is read from the newest kind-1 note, so these must not stay behind.
        Db.Exec("Delete From nota Where kunci Like 'KT5.%'")
        For Each p In opened
            MySqlHelper.ExecuteNonQuery(varConString, "Update periodekasir SET status='CLOSED' Where noperiode=@p", New MySqlParameter("@p", p))
        Next
    End Sub

    <Fact>
    Sub Payout_LinesAddedThenSavedToOpenPeriod_ShownWithTotal()
        OpenPeriod(50000)
        Dim f As New PengeluaranForm
        f.Show()
        Dim period = f.PeriodeTxt.Text
        Assert.NotEqual("", period)
        f.KeteranganTxt.Text = "KT5 galon"
        f.JumlahAwalKasTxt.Text = "25000"
        f.Button1.PerformClick()
        f.KeteranganTxt.Text = "KT5 parkir"
        f.JumlahAwalKasTxt.Text = "5000"
        f.Button1.PerformClick()
        Assert.Equal(2, f.DGV.Rows.Count)

        Dim said = Ui.Run(Sub() f.Button6.PerformClick(), answer:=DialogResult.Yes)
        Assert.Contains(said, Function(s) s.Contains("Pengeluaran Sudah Tersimpan"))
        Assert.Equal(0, f.DGV.Rows.Count)
        Assert.Equal(30000D, CDec(Db.Scalar($"Select Sum(jumlah) From pengeluarankasir Where keterangan Like 'KT5 %' And noperiode={CInt(period)}")))
        Assert.Equal(2L, CLng(Db.Scalar($"Select Count(*) From pengeluarankasir Where keterangan In ('KT5 galon','KT5 parkir') And noperiode={CInt(period)}")))
        Dim shown = f.dgkeluar.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToList()
        Assert.Contains("KT5 galon", shown)
        Assert.Contains("KT5 parkir", shown)
        Assert.Equal(CDec(Db.Scalar($"Select Sum(jumlah) From pengeluarankasir Where noperiode={CInt(period)}")), CDec(f.TotalUang.Text))
        f.simpan_btn.PerformClick()
    End Sub

    <Fact>
    Sub CloseTill_PickOpenPeriodAndPassword_ClosesItWithTotals()
        Dim p = OpenPeriod(200000)
        Sale(p, 75000)
        Payout(p, 10000)
        Dim f As New TutupPeriodeForm
        f.Show()
        Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = p)
        f.DataGridView1.CurrentCell = row.Cells(0)

        f.PasswordTxt.Text = "salah"
        Dim said = Ui.Run(Sub() f.simpan_btn.PerformClick())
        Assert.Contains(said, Function(s) s.StartsWith("Cek Password"))

        f.PasswordTxt.Text = "kasir1"
        Dim expected, selisih As Decimal
        said = Ui.Run(Sub() f.simpan_btn.PerformClick(),
                      Sub(k)
                          Dim t = DirectCast(k, TutupKasirForm)
                          expected = CDec(t.SeharusnyaTxt.Text)
                          t.SetoranTxt.Text = "260000"
                          selisih = CDec(t.Selisih.Text)
                          ' Clicked after this tick returns, so the timer can answer the question it asks.
                          t.BeginInvoke(New Action(Sub() t.simpan_btn.PerformClick()))
                      End Sub, DialogResult.Yes)
        Assert.Equal(265000D, expected)
        Assert.Equal(5000D, selisih)
        Assert.Contains(said, Function(s) s.Contains("Telah Ditutup"))
        Dim dr = MySqlHelper.ExecuteDataRow(varConString, "Select status,totalpenjualan,setoran From periodekasir Where noperiode=@p", New MySqlParameter("@p", p))
        Assert.Equal("CLOSED", dr("status"))
        Assert.Equal(75000D, CDec(dr("totalpenjualan")))
        Assert.Equal(260000D, CDec(dr("setoran")))
    End Sub

    ' Expected cash = the chosen period's opening cash + its sales (kind 1) − its payouts, with two
    ' periods open at once; the second has no payouts.
    <Fact>
    Sub ExpectedCash_OpeningPlusSalesMinusPayouts_OfTheChosenPeriod()
        Dim a = OpenPeriod(100000)
        Dim b = OpenPeriod(300000)
        Sale(a, 150000)
        Payout(a, 30000)
        Sale(b, 45000)

        For Each c In {(b, 300000D, 45000D, 0D, 345000D), (a, 100000D, 150000D, 30000D, 220000D)}
            Dim t As New TutupKasirForm
            t.Show()
            t.NoPeriodeTxt.Text = c.Item1
            Assert.Equal(c.Item2, CDec(t.JumlahAwalKasTxt.Text))
            Assert.Equal(c.Item3, CDec(t.TotalTransaksiTxt.Text))
            Assert.Equal(c.Item4, CDec(t.TotalKeluarTxt.Text))
            Assert.Equal(c.Item5, CDec(t.SeharusnyaTxt.Text))
            t.Dispose()
        Next
    End Sub
End Class

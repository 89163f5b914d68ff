Imports System.Reflection

''' <summary>
''' Each test drives the real sales forms through their controls, then checks the rows written to
''' nota, detailnota, masterbrg and kartustok1 and the slips spooled under the app's base folder.
''' </summary>
Public Class SaleTests
    Inherits DbTest

    ''' <summary>
    ''' The application's default form instances; after a form is disposed, reading its property
    ''' again gives a fresh instance, so each test starts from a new screen.
    ''' </summary>
    Shared ReadOnly Forms As RalteTro.My.MyProject.MyForms = RalteTro.My.MyProject.Forms

    ' Two items of this class: SALEA retail 5,000 with 10 % discount, SALEB retail 4,000; stock 50 and 30.
    Shared Sub Items()
        ' Earlier runs may have left these codes, their card rows and their note lines behind;
        ' clearing them first keeps the stock and card asserts exact.
        Db.Exec("delete from masterbrg where kodebrg in ('SALEA','SALEB'); delete from kartustok1 where kodebrg in ('SALEA','SALEB');
                 delete from detailnota where kodebrg in ('SALEA','SALEB')")
        ' The sale uses hargajualp4 and diskon1: SALEA sells at 5,000 less 10 %, so 2 of them make
        ' 9,000, and 3 SALEB at 4,000 make 12,000.
        Db.Exec("insert into masterbrg (kodebrg,namabrg,kelompok,satuan,stok1,hargabeli,hargajual,hargajualp1,hargajualp2,hargajualp4,diskon1) values
                 ('SALEA','Sabun Uji','SABUN','PCS',50,3000,4000,4500,4300,5000,10),('SALEB','Teh Uji','MINUMAN','BTL',30,2500,3200,3600,3400,4000,0)")
    End Sub

    Shared Sub Key(c As Control, k As Keys)
        ' OnKeyDown is protected, so it is reached by reflection; the control's KeyDown handlers
        ' run without focus or a real keystroke.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Opens the default sales screen on period 77 with the items typed in by code and quantity.
    Shared Function Sale(ParamArray lines As Object()) As JualForm
        Dim j = Forms.JualForm
        j.PeriodeBtn.Text = "77"
        j.UserPeriodeBtn.Text = "KASIR1"
        ' Period and cashier are put on the buttons before Show, so the screen already has them
        ' when it opens.
        j.Show()
        j.CustomerNotaTXT.Text = "Pelanggan Uji"
        For i = 0 To lines.Length - 1 Step 2
            j.KodeBarangTXT.Text = lines(i)
            ' Enter on the code field takes the item, and Enter on the quantity field puts the
            ' line into the grid, in that order for each pair.
            Key(j.KodeBarangTXT, Keys.Enter)
            j.QtyTxt.DoubleValue = lines(i + 1)
            Key(j.QtyTxt, Keys.Enter)
        Next
        Return j
    End Function

    Shared Function Pay(j As JualForm, cash As String) As List(Of String)
        ' The lambda is handed each window that opens, ignores any that is not the payment form,
        ' then types the cash and saves.
        Return Ui.Run(Sub() j.PembayaranBtn.PerformClick(),
                      Sub(f)
                          Dim p = TryCast(f, PembayaranForm)
                          If p Is Nothing Then Return
                          p.BayarTxt.Text = cash
                          p.SimpanBtn.PerformClick()
                      End Sub)
    End Function

    ''' <summary>
    ''' Files are ordered by name, so "last" means last by file name rather than by time; Nothing
    ''' comes back when no file holds the key, and a missing spool folder throws.
    ''' </summary>
    Shared Function Receipt(key As String) As String
        Dim folder = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "spool", "PDF")
        Return IO.Directory.GetFiles(folder).OrderBy(Function(f) f).Select(Function(f) IO.File.ReadAllText(f)).LastOrDefault(Function(t) t.Contains(key))
    End Function

    <Fact>
    Sub PayingSavesNoteLinesStockAndCardAndPrintsTheSlip()
        Items()
        ' Delivery and deduction typed before the last item stay in the total.
        Dim j = Sale("SALEA", 2)
        j.BiayaKirimTxt.Text = "2000"
        j.PotonganTxt.Text = "1000"
        j.KodeBarangTXT.Text = "SALEB"
        SaleTests.Key(j.KodeBarangTXT, Keys.Enter)
        j.QtyTxt.DoubleValue = 3
        SaleTests.Key(j.QtyTxt, Keys.Enter)
        ' The note key is read before paying, because payment moves the screen on to a new note
        ' number.
        Dim key = j.NomerNotaTxt.Text
        Assert.Equal(22000D, j.TotalTxt.DecimalValue)
        Pay(j, "50000")

        ' kodetransaksi 1 marks the sale note; tagihan comes back with two decimals, hence
        ' "22000.00".
        Assert.Equal("22000.00|77|KASIR1|Pelanggan Uji", CStr(Db.Scalar($"select concat(tagihan,'|',noperiode,'|',userid,'|',customer) from nota where kunci='{key}' and kodetransaksi=1")))
        Assert.Equal("SALEA 2 9000|SALEB 3 12000", CStr(Db.Scalar($"select group_concat(concat(kodebrg,' ',qty,' ',round(jumlah)) order by nourut separator '|') from detailnota where kunci='{key}'")))
        ' Stock drops by the quantities sold: 50 − 2 = 48 and 30 − 3 = 27.
        Assert.Equal("48|27", CStr(Db.Scalar("select group_concat(stok1 order by kodebrg separator '|') from masterbrg where kodebrg in ('SALEA','SALEB')")))
        ' Each line's card row is found by the note key in noreferensi; saldo carries the new
        ' stock.
        Assert.Equal("SALEA 2 48|SALEB 3 27", CStr(Db.Scalar($"select group_concat(concat(kodebrg,' ',keluar,' ',saldo) order by kodebrg separator '|') from kartustok1 where noreferensi='{key}'")))
        Dim slip = Receipt(key)
        Assert.NotNull(slip)
        Assert.Contains("Sabun Uji", slip)
        Assert.Contains("Teh Uji", slip)
        Assert.Contains("22,000", slip)
        ' 28,000 is the change: 50,000 paid − 22,000 due.
        Assert.Contains("28,000", slip)
        Assert.NotEqual(key, j.NomerNotaTxt.Text)
        ' After payment the screen is emptied for the next customer.
        Assert.Equal(0, j.DGV.RowCount)
        j.Dispose()
    End Sub

    <Fact>
    Sub ChosenOpenPeriodWithItsPasswordOpensTheSalesScreen()
        ' A fresh open period 9041 for KASIR1, so the grid is sure to list it.
        Db.Exec("delete from periodekasir where noperiode=9041; insert into periodekasir (noperiode,userid,jumlahawalkas) values (9041,'KASIR1',0)")
        Dim f = Forms.ShowPeriodeForm
        f.Show()
        Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "9041")
        f.DataGridView1.CurrentCell = row.Cells(0)
        f.PasswordTxt.Text = "salah"
        ' A wrong password only brings a message; the dialog stays open for another try.
        Assert.Contains("Cek Password: Password Tidak Sesuai dengan UserID", Ui.Run(Sub() f.simpan_btn.PerformClick()))
        Dim seen As String = Nothing
        f.PasswordTxt.Text = "kasir1"
        ' The lambda records what the sales screen was opened with, then closes it so the run can
        ' return.
        Ui.Run(Sub() f.simpan_btn.PerformClick(),
               Sub(w)
                   Dim j = TryCast(w, JualForm)
                   If j Is Nothing Then Return
                   seen = j.PeriodeBtn.Text & "/" & j.UserPeriodeBtn.Text
                   j.Close()
               End Sub)
        ' The period row is removed before the asserts, so a failing assert does not leave it
        ' behind.
        Db.Exec("delete from periodekasir where noperiode=9041")
        Assert.Equal("9041/KASIR1", seen)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Sub ParkedSaleResumedAndPaidIsRetired()
        Items()
        Dim j = Sale("SALEB", 1)
        j.CustomerNotaTXT.Text = "Parkir Uji"
        ' Parking stores the sale in nota_temp and detailnota_temp and clears the grid.
        j.PendingBtn.PerformClick()
        Assert.Equal(0, j.DGV.RowCount)
        ' The newest still-open parked note (status 0) for this customer is the one just parked.
        Dim parked = CStr(Db.Scalar("select kunci from nota_temp where customer='Parkir Uji' and status=0 order by tgl desc limit 1"))
        Assert.Equal("SALEB 1", CStr(Db.Scalar($"select concat(kodebrg,' ',qty) from detailnota_temp where kunci='{parked}'")))
        Ui.Run(Sub() j.LoadPendingBtn.PerformClick(),
               Sub(w)
                   Dim p = TryCast(w, PendingForm)
                   If p Is Nothing Then Return
                   p.DG1.CurrentCell = p.DG1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = parked).Cells(0)
                   ' The pending list's payment button loads the chosen parked sale back into the
                   ' sales screen.
                   p.PembayaranBtn.PerformClick()
               End Sub)
        Assert.Equal("Parkir Uji", j.CustomerNotaTXT.Text)
        Assert.Equal(4000D, j.TotalTxt.DecimalValue)
        Pay(j, "5000")
        ' Status 1 in nota_temp marks the parked note as taken; stock goes 30 − 1 = 29.
        Assert.Equal(1, CInt(Db.Scalar($"select status from nota_temp where kunci='{parked}'")))
        Assert.Equal(29.0, CDbl(Db.Scalar("select stok1 from masterbrg where kodebrg='SALEB'")))
        j.Dispose()
    End Sub

    <Fact>
    Sub HistoryFormsShowTheSaleAndTheItemsPrice()
        Items()
        Dim j = Sale("SALEA", 1)
        j.CustomerNotaTXT.Text = "Riwayat Uji"
        Dim key = j.NomerNotaTxt.Text
        ' One SALEA at 5,000 less 10 % costs 4,500, so the payment is exact.
        Pay(j, "4500")
        Dim h = Forms.info_nota_jual_frm
        h.Show()
        h.CustomerTxt.Text = "Riwayat Uji"
        h.TampilBtn.PerformClick()
        ' The customer name is used by no other sale, so the first row is this note.
        Assert.Equal(key, CStr(h.DG1.Rows(0).Cells(0).Value))
        ' Selecting a row of the note grid fills DG2 with that note's lines.
        h.DG1.CurrentCell = h.DG1.Rows(0).Cells(1)
        Assert.Equal("SALEA", CStr(h.DG2.Rows(0).Cells(1).Value))
        h.TutupBtn.PerformClick()
        ' The item history is shown for the code left in the sales screen's code box.
        j.KodeBarangTXT.Text = "SALEA"
        Dim b = Forms.Info_jual_barang
        b.Show()
        Assert.Equal("Sabun Uji", b.NamaLabel.Text)
        Assert.Equal(key, CStr(b.DGV.Rows(0).Cells(0).Value))
        ' Column 4 carries 5,000, the retail price, not the discounted 4,500.
        Assert.Equal(5000D, CDec(b.DGV.Rows(0).Cells(4).Value))
        b.TutupBtn.PerformClick()
        j.Dispose()
    End Sub

    ' The F3 item search, the sales screen and the period dialog's Batal close by their own buttons and
    ' leave the window under them taking input.
    <Fact>
    Sub SalesDialogsClosedByTheirButtons_LeaveTheWindowUnderThemEnabled()
        ' No lines are needed; only the F3 search opened from the empty screen is checked.
        Dim j = Sale()
        Assert.True(Ui.ClosedAndUnderEnabled(j, Sub() Key(j, Keys.F3), Function(w) TryCast(w, CariBarang)?.TutupBtn))
        j.Dispose()
        Dim main As New Form
        main.Show()
        ' The default sales screen gets a period and cashier before it is shown as a dialog.
        Forms.JualForm.PeriodeBtn.Text = "77"
        Forms.JualForm.UserPeriodeBtn.Text = "KASIR1"
        Assert.True(Ui.ClosedAndUnderEnabled(main, Sub() Forms.JualForm.ShowDialog(), Function(w) TryCast(w, JualForm)?.Button4))
        Assert.True(Ui.ClosedAndUnderEnabled(main, Sub() Forms.PeriodeForm.ShowDialog(), Function(w) TryCast(w, PeriodeForm)?.Button6))
        main.Dispose()
    End Sub

    <Fact>
    Sub PrintersAreSavedAndTestPrinted()
        Dim f = Forms.PrinterForm
        f.Show()
        ' The printer name also names the spool folder the test print lands in, spool/SALETEST.
        f.PrinterKecilCmb.Text = "SALETEST"
        Dim before = If(IO.Directory.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "spool", "SALETEST")), 1, 0)
        f.TestKecilBtn.PerformClick()
        Dim printed = IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "spool", "SALETEST"))
        ' The test print's text starts with "Helo World".
        Assert.Contains(printed, Function(p) IO.File.ReadAllText(p).StartsWith("Helo World"))
        Ui.Run(Sub() f.SimpanBtn.PerformClick())
        Assert.Equal("SALETEST", RalteTro.My.MySettings.Default.printerkecil)
        ' The small printer is set back to PDF, whose spool folder Receipt reads in the other
        ' tests.
        RalteTro.My.MySettings.Default.printerkecil = "PDF"
    End Sub

    ' Kas Per Aktif of the open period, with no sale and no payout yet: the opening cash shows, and Cetak
    ' prints the slip without note lines. Other open periods are held back meanwhile.
    <Fact>
    Sub ActivePeriodWithoutSalesOrPayouts_ShowsItsOpeningCashAndPrints()
        Db.Exec("update periodekasir set status='HOLD14' where status='OPEN'; delete from periodekasir where noperiode=9014;
                 insert into periodekasir (noperiode,userid,jumlahawalkas) values (9014,'KASIR1',500000)")
        Try
            Dim r As New ReportAktif_form With {.Text = "Cetak Aktif"}
            r.Show()
            Assert.Equal(500000D, r.JAwal.DecimalValue)
            Assert.Equal(500000D, r.TotalSaldo.DecimalValue)
            ' Button1 is Cetak; the slip is found afterwards by its period header line.
            r.Button1.PerformClick()
            r.Close()
            Dim slip = Receipt("No. Periode  :9014")
            ' Every rule on the slip is 32 dashes and a line break.
            Dim rule = New String("-"c, 32) & vbCrLf
            Assert.Contains("Total" & vbCrLf & rule & rule & "       Jumlah Nota  :          0" & vbCrLf & "       JumlahAwalkas:    500,000", slip)
            Assert.Contains("Total        :    500,000", slip)
        Finally
            Db.Exec("delete from periodekasir where noperiode=9014; update periodekasir set status='OPEN' where status='HOLD14'")
        End Try
    End Sub

    ' Rules: retail lines take the item discount and are cut to a multiple of 10; a grid discount
    ' cascades on the rest; a returned line goes back to stock only when exchanged (kenapaRetur 0);
    ' sale keys count up from 1.10000.<store>.
    <Fact>
    Sub LineTotalsReturnsAndSaleKey()
        ' Rules traced: 2 × 12,345 = 24,690, less 10 % = 22,221, cut to 22,220.
        Items()
        Db.Exec("update masterbrg set hargajualp4=12345 where kodebrg='SALEA'")
        Dim j As JualForm = Nothing
        Assert.Empty(Ui.Run(Sub() j = Sale("SALEA", 2)))
        Assert.Equal("22,220", CStr(j.DGV.Rows(0).Cells(9).Value))
        ' A 5 % grid discount on 22,221 gives 21,109.95, cut to 21,100.
        j.DGV.Rows(0).Cells(8).Value = "5"
        Assert.Equal(21100D, CDec(j.DGV.Rows(0).Cells(9).Value))
        j.Dispose()

        Dim t As New JualClass
        ' The pattern allows only five digits after "1." that start with 1, and a trailing ".1".
        Dim key = t.KunciTransaksi(1)
        Assert.Matches("^1\.1\d{4}\.1$", key)
        t.FKunciTran = key
        t.FModeTransaksi = ModeTransaksi.Penjualan
        t.FCustomer = "Retur Uji"
        t.FKeterangan = ""
        t.FUserId = "KASIR1"
        ' Period "0" and location 1 make the returns book into masterbrg.stok1 and kartustok1.
        t.FNoPeriode = "0"
        t.DFNoUrut = "1"
        t.Lokasi = 1
        Dim said = Ui.Run(Sub()
                              t.NewTrans(1)
                              ' A quantity of −2 is a return; SALEA is exchanged (why 0), SALEB is
                              ' not (why 1).
                              For Each r In {New With {.kode = "SALEA", .why = 0}, New With {.kode = "SALEB", .why = 1}}
                                  t.DFKodeBrg = r.kode
                                  t.DFQty = -2
                                  t.kenapaRetur = r.why
                                  t.InsertItem()
                              Next
                          End Sub)
        Assert.Empty(said)
        ' Only the exchanged SALEA goes back to stock: 50 + 2 = 52, while SALEB stays at 30.
        Assert.Equal("52|30", CStr(Db.Scalar("select group_concat(stok1 order by kodebrg separator '|') from masterbrg where kodebrg in ('SALEA','SALEB')")))
        ' Both returned lines still get a card row under the key.
        Assert.Equal(2, CInt(Db.Scalar($"select count(*) from kartustok1 where noreferensi='{key}'")))
        ' Mid(key, 3, 5) is the counter after "1."; once this key is used, the next key is one
        ' higher.
        Assert.Equal(CInt(Mid(key, 3, 5)) + 1, CInt(Mid(t.KunciTransaksi(1), 3, 5)))
    End Sub
End Class

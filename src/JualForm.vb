' Runs a cashier sales screen: the cashier types a customer, looks up each item code through
' BarangClass, picks a price tier and a quantity, and AddItem appends a grid row whose total is
' cut down to a multiple of 10. hitungTotal sums those row totals and HitungBayar adds delivery
' and subtracts the deduction. The payment, pending and load-pending buttons pass this state to
' other forms or to JualClass, and MulaiTransaksi resets everything for a new note. Every grid
' handler relies on one column layout: 0 line number, 1 code, 2 name, 3 unit, 4 qty, 5 price, 6
' edit cell, 7 discount %, 8 second discount %, 9 rounded total, 10 buy price, 11 kenapaRetur.
Imports MySql.Data.MySqlClient
Public Class JualForm
    Dim Transaksi As New JualClass
    Dim Periode As New PeriodeKasirClass
    Dim MasterBrg As New BarangClass
    ''' <summary>
    ''' harga1 to harga4 are filled only by HargaBarang and are used only for the edit panel's radio
    ''' labels.
    ''' </summary>
    Dim harga1 As Decimal
    Dim harga2 As Decimal
    Dim harga3 As Decimal
    Dim harga4 As Decimal

    ''' <summary>
    ''' Public, and copied into column 11 of every row AddItem creates; nothing in this form sets it
    ''' to anything but 0.
    ''' </summary>
    Public kenapaRetur As Integer = 0

    ''' <summary>
    ''' Reads the four price columns in the order p1, p2, hargajual, p4 into harga1..harga4. When no
    ''' row matches the code, the fields keep whatever they held before.
    ''' </summary>
    Private Sub HargaBarang(KodeBrgHarga As String)
        Dim dr As DataRow
        dr = MySqlHelper.ExecuteDataRow(varConString, "select hargajualp1,hargajualp2,hargajual,hargajualp4 from masterbrg 
                                            where kodebrg=@kode", New MySqlParameter("@kode", KodeBrgHarga))
        If Not IsNothing(dr) Then
            harga1 = NumToCurr(CStr(dr(0)))
            harga2 = NumToCurr(CStr(dr(1)))
            harga3 = NumToCurr(CStr(dr(2)))
            harga4 = NumToCurr(CStr(dr(3)))
        End If
    End Sub

    ''' <summary>
    ''' Counts nota_temp rows with status 0 on Transaksi's connection; any query error shows a count
    ''' of 0 instead of stopping the form.
    ''' </summary>
    Private Sub CekPending()
        Dim mysqlc As New MySqlCommand
        mysqlc.CommandText = "Select Count(kunci) from nota_temp where status=0"
        mysqlc.Connection = Transaksi.MySqlKoneksi
        Dim JumlahTr As Integer
        Try
            JumlahTr = mysqlc.ExecuteScalar
        Catch ex As Exception
            JumlahTr = 0
        End Try
        LoadPendingBtn.Text = String.Format("Load Pending({0}) [F9])", JumlahTr)
    End Sub
    Private Sub JualForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Turns off the cross-thread check for every control, before the background worker starts.
        Control.CheckForIllegalCrossThreadCalls = False
        MulaiTransaksi()
        BackgroundWorker1.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Filled on the worker thread by LoadCustomer and attached to the customer box only in
    ''' RunWorkerCompleted, back on the UI thread.
    ''' </summary>
    Dim ListCus As New AutoCompleteStringCollection
    Private Sub LoadCustomer()

        ListCus.Clear()

        For a = 0 To Transaksi.FCustomerData.Rows.Count - 1

            ' Customer rows whose first column is DBNull are left out of the suggestions.
            If IsDBNull(Transaksi.FCustomerData.Rows(a)(0)) Then Continue For

            ListCus.AddRange(New String() {CStr(Transaksi.FCustomerData.Rows(a)(0))})

        Next

    End Sub

    ''' <summary>
    ''' Keyboard shortcuts go through the same buttons as the mouse: F3 search, F6 pay, F8 pending,
    ''' F9 load pending.
    ''' </summary>
    Private Sub JualForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F3 Then
            CariBarang.ShowDialog()
        End If
        If e.KeyCode = Keys.F6 Then
            PembayaranBtn.PerformClick()
        End If
        If e.KeyCode = Keys.F8 Then
            PendingBtn.PerformClick()
        End If
        If e.KeyCode = Keys.F9 Then
            LoadPendingBtn.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Clears the item entry fields, sets quantity back to 1 and returns focus to the code box for
    ''' the next scan.
    ''' </summary>
    Sub barangkosong()
        StokTXT.Text = 0
        QtyTxt.DoubleValue = 1
        KodeBarangTXT.Text = ""
        NamaBarangTXT.Text = ""
        KodeBarangTXT.Focus()
    End Sub

    ''' <summary>
    ''' With an empty grid the total is set to 0 directly and HitungBayar is not called, so delivery
    ''' and deduction are not added. Example: row totals 11,820 and 5,000 give 16,820.
    ''' </summary>
    Sub hitungTotal()
        ' untuk mendapatkan jumlah yang harus dibayarhitungTotal()
        If DGV.Rows.Count > 0 Then
            Dim subtot As Decimal
            subtot = 0
            For i = 0 To DGV.Rows.Count - 1
                ' Column 9 holds each line's rounded total. HitungBayar below adds delivery and
                ' subtracts the deduction to give TotalTxt.
                subtot = subtot + CurrToNum(DGV.Rows(i).Cells(9).Value)
            Next
            JumlahNotaTxt.Text = subtot
            HitungBayar()
        Else
            JumlahNotaTxt.Text = 0
            TotalTxt.Text = 0
        End If

    End Sub
    Sub HitungBayar()
        ' untuk mendapatkan jumlah yang harus dibayarhitungTotal()
        Dim total As Decimal
        ' A box that does not convert to Decimal (for example an empty one) makes its line be
        ' skipped, so that value stays 0.
        On Error Resume Next
        Dim pot As Decimal = PotonganTxt.Text
        Dim biaya As Decimal = BiayaKirimTxt.Text
        Dim sub1 As Decimal = JumlahNotaTxt.Text
        ' Example: 16,820 + delivery 5,000 - deduction 2,000 = 19,820.
        total = (sub1 + biaya) - pot
        TotalTxt.Text = total

    End Sub

    ''' <summary>
    ''' Builds one grid row from the entry fields. NoUrut is the row count plus one.
    ''' </summary>
    Sub AddItem()


        Dim NoUrut As Integer = DGV.Rows.Count + 1
        Dim KodeBrg As String = KodeBarangTXT.Text
        Dim NamaBrg As String = NamaBarangTXT.Text
        Dim Satuan As String = SatuanBarangTxt.Text
        Dim Qty As Double = QtyTxt.DoubleValue
        Dim hargaaa As Integer
        ' P3 is used when none of the other three tier radios is checked. The price text is
        ' converted to Integer, so a fractional price is rounded.
        If ecerRadio.Checked = True Then
            hargaaa = EcerTxt.Text
        ElseIf P2Radio.Checked = True Then
            hargaaa = P2Txt.Text
        ElseIf P1Radio.Checked = True Then
            hargaaa = P1Txt.Text
        Else
            hargaaa = P3Txt.Text
        End If
        Dim Diskon As Integer = DiskonTxt.Text
        Dim Jumlah As Integer
        Dim sisa As Decimal

        ' Only the retail (ecer) tier applies the item's discount; other tiers force the discount
        ' to 0.
        If ecerRadio.Checked = True Then
            sisa = hargaaa * (Diskon / 100)
            Jumlah = Qty * (hargaaa - sisa)
        Else
            Jumlah = Qty * (hargaaa)
            Diskon = 0
        End If
        Dim Pembulatan As Decimal
        Dim SUDAH As Decimal
        ' The total is cut down to a multiple of 10. Example: qty 3, price 4,150, 5% gives 3 ×
        ' 3,942.5 = 11,827.5, stored as Integer 11,828; minus 8 gives 11,820.
        Pembulatan = Jumlah Mod 10
        SUDAH = Jumlah - Pembulatan
        ' Column 6 stays empty for the edit click, column 8 starts at 0, and column 10 takes the
        ' buy price shown for the item.
        DGV.Rows.Add(New String() {NoUrut, KodeBrg, NamaBrg, Satuan, Qty, NumToCurr(hargaaa), "", Diskon, 0, NumToCurr(SUDAH), HargaBeliTxt.Text, kenapaRetur})
        ' Scrolls the grid so the newly added row is visible.
        DGV.FirstDisplayedScrollingRowIndex = DGV.Rows.Count - 1
    End Sub

    ''' <summary>
    ''' The payable total is recomputed on every edit of the deduction or delivery box.
    ''' </summary>
    Private Sub PotonganTxt_TextChanged(sender As Object, e As EventArgs) Handles PotonganTxt.TextChanged
        HitungBayar()
    End Sub

    Private Sub BiayaKirimTxt_TextChanged(sender As Object, e As EventArgs) Handles BiayaKirimTxt.TextChanged
        HitungBayar()
    End Sub
    ''' <summary>
    ''' Payment needs a customer name and at least one row; with a customer but an empty grid
    ''' nothing happens. The current payable total is passed to PembayaranForm before it opens.
    ''' </summary>
    Private Sub PembayaranBtn_Click(sender As Object, e As EventArgs) Handles PembayaranBtn.Click
        If CustomerNotaTXT.TextLength > 0 Then
            If DGV.RowCount > 0 Then
                PembayaranForm.JumlahNotaLunas.Text = TotalTxt.Text
                PembayaranForm.ShowDialog()
            End If
        Else
            MessageBox.Show("Isi Customer Dulu", "Customer Masih Kosong", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Only edits to qty (4) or the second discount (8) recompute the row. Because the result is
    ''' written to column 9, which is not watched, the write does not re-enter this handler.
    ''' </summary>
    Private Sub DGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        ' Any cell that fails to convert leaves its variable at 0 and the handler goes on.
        On Error Resume Next
        If e.ColumnIndex = 4 Or e.ColumnIndex = 8 Then
            Dim jumlah_uang As Double = DGV.Rows(e.RowIndex).Cells(9).Value
            Dim Diskon1 As Double = DGV.Rows(e.RowIndex).Cells(7).Value
            Dim Diskon2 As Double = DGV.Rows(e.RowIndex).Cells(8).Value
            Dim Harga As Double = DGV.Rows(e.RowIndex).Cells(5).Value
            Dim Qty As Double = DGV.Rows(e.RowIndex).Cells(4).Value
            Dim Helper As Decimal
            Dim Helper1 As Decimal
            Dim Helper2 As Decimal
            ' Column 7's discount is applied first and column 8's applies to that result. Example:
            ' qty 2, price 10,000, 5% then 10%: 20,000 - 1,000 = 19,000, then 19,000 - 1,900 =
            ' 17,100, which already ends in 0.
            Helper = (Qty * Harga) - (Qty * (Harga * (Diskon1 / 100)))

            Helper1 = Helper - (Helper * (Diskon2 / 100))
            Helper2 = Helper1 Mod 10
            Helper1 = Helper1 - Helper2
            DGV.Rows(e.RowIndex).Cells(9).Value = Helper1
            hitungTotal()
        End If

    End Sub

    ''' <summary>
    ''' Column 6 acts as the edit cell; the header row (index -1) is ignored. The panel labels show
    ''' the current master prices for the clicked item.
    ''' </summary>
    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        If e.ColumnIndex = 6 AndAlso e.RowIndex >= 0 Then
            EditKodeLabel.Text = DGV.Rows(e.RowIndex).Cells(1).Value
            EditNamaLabel.Text = DGV.Rows(e.RowIndex).Cells(2).Value
            HargaBarang(EditKodeLabel.Text)
            EditRadio1.Text = String.Format("Harga P1 ({0})", harga1)
            EditRadio2.Text = String.Format("Harga P2 ({0})", harga2)
            EditRadio3.Text = String.Format("Harga P3 ({0})", harga3)
            EditRadio4.Text = String.Format("Harga Ecer ({0})", harga4)
            ' Only radios 1 to 3 are cleared here; EditRadio4 keeps its last state.
            EditRadio1.Checked = False
            EditRadio2.Checked = False
            EditRadio3.Checked = False
            PaneEdit.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the chosen tier to DGV.CurrentRow, re-reading the item through MasterBrg.Cari so the
    ''' prices are current. Only the retail tier keeps the item's discount in column 7.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim RowId As Integer
        RowId = DGV.CurrentRow.Index
        MasterBrg.Cari(EditKodeLabel.Text, "")
        Dim QtyBrg As Double = DGV.Rows(RowId).Cells(4).Value

        With DGV
            If EditRadio4.Checked = True Then
                .Rows(RowId).Cells(5).Value = MasterBrg.HargaP4
                .Rows(RowId).Cells(7).Value = MasterBrg.FDiskon1
                Dim Diskon1 As Decimal
                Diskon1 = MasterBrg.HargaP4 * (MasterBrg.FDiskon1 / 100)
                .Rows(RowId).Cells(9).Value = QtyBrg * (MasterBrg.HargaP4 - Diskon1)
            End If

            If EditRadio2.Checked = True Then
                .Rows(RowId).Cells(5).Value = MasterBrg.FHargajual2
                .Rows(RowId).Cells(7).Value = 0
                .Rows(RowId).Cells(9).Value = QtyBrg * MasterBrg.FHargajual2
            End If
            If EditRadio1.Checked = True Then
                .Rows(RowId).Cells(5).Value = MasterBrg.FHargajual1
                .Rows(RowId).Cells(7).Value = 0
                .Rows(RowId).Cells(9).Value = QtyBrg * MasterBrg.FHargajual1
            End If
            If EditRadio3.Checked = True Then
                .Rows(RowId).Cells(5).Value = MasterBrg.FHargaJual
                .Rows(RowId).Cells(7).Value = 0
                .Rows(RowId).Cells(9).Value = QtyBrg * MasterBrg.FHargaJual
            End If
            ' Column 8 is a column DGV_CellValueChanged watches, so writing it recomputes column 9
            ' with both discounts and the tens rounding.
            .Rows(RowId).Cells(8).Value = 0
            PaneEdit.Visible = False
        End With
        hitungTotal()
        barangkosong()
    End Sub

    ''' <summary>
    ''' Enter moves focus from delivery to deduction and then to the payment button.
    ''' </summary>
    Private Sub BiayaKirimTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles BiayaKirimTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            PotonganTxt.Focus()
        End If
    End Sub

    Private Sub PotonganTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles PotonganTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            PembayaranBtn.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Closes the connections held by the three helper objects and disposes the form.
    ''' </summary>
    Private Sub JualForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Transaksi.MySqlKoneksi.Close()
        Periode.MySqlKoneksi.Close()
        MasterBrg.MySqlKoneksi.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Gets a new note number from Transaksi.KunciTransaksi(1) after switching to sales mode, so
    ''' the mode is set first. Clearing the delivery and deduction boxes fires their TextChanged
    ''' handlers.
    ''' </summary>
    Sub MulaiTransaksi()
        Transaksi.FModeTransaksi = ModeTransaksi.Penjualan
        NomerNotaTxt.Text = Transaksi.KunciTransaksi(1)
        ecerRadio.Checked = True
        CekPending()
        CustomerNotaTXT.Text = ""
        CustomerNotaTXT.Focus()
        JumlahNotaTxt.Text = 0
        BiayaKirimTxt.Text = 0
        PotonganTxt.Text = 0
        TotalTxt.Text = 0
        nopending.Text = ""
        DGV.Rows.Clear()
        nopending.Text = ""
        nopending2.Text = ""
    End Sub
    ''' <summary>
    ''' An empty grid is not saved. Any earlier temp copy keyed by nopending2 is deleted first, and
    ''' a failing delete is ignored.
    ''' </summary>
    Private Sub PendingBtn_Click(sender As Object, e As EventArgs) Handles PendingBtn.Click
        If DGV.RowCount = 0 Then Exit Sub
        Try
            MySqlHelper.ExecuteNonQuery(Transaksi.MySqlKoneksi, "DELETE from nota_temp where kunci=@kunci;
                DELETE from detailnota_temp where kunci=@kunci", New MySqlParameter("@kunci", nopending2.Text))
        Catch ex As Exception

        End Try

        ' Header fields are set and TempNewTrans is called before any item, then each grid row is
        ' sent through the DF fields and TempInsertItem.
        Transaksi.FTglTran = TanggalNotaDT.Value.ToString("yyyy-MM-dd H:m:s")
        Transaksi.FCustomer = CustomerNotaTXT.Text
        Transaksi.FKeterangan = ""
        Transaksi.FNoPeriode = PeriodeBtn.Text
        Transaksi.FUserId = UserPeriodeBtn.Text
        Transaksi.FModeTransaksi = ModeTransaksi.Penjualan
        Transaksi.FTotalNota = JumlahNotaTxt.Text
        Transaksi.FBiayaKirim = BiayaKirimTxt.Text
        Transaksi.FTagihanNota = TotalTxt.Text
        Transaksi.FPotongan = PotonganTxt.Text
        Transaksi.TempNewTrans()

        With DGV
            For a = 0 To .RowCount - 1
                Transaksi.DFNoUrut = .Rows(a).Cells(0).Value
                Transaksi.DFKodeBrg = .Rows(a).Cells(1).Value
                Transaksi.DFQty = .Rows(a).Cells(4).Value
                Transaksi.DFharga = .Rows(a).Cells(5).Value
                Transaksi.DFDiskon = .Rows(a).Cells(7).Value
                Transaksi.DFDiskon1 = .Rows(a).Cells(8).Value
                Transaksi.DFJumlah = .Rows(a).Cells(9).Value
                Transaksi.DFHargaBeli = .Rows(a).Cells(10).Value

                Transaksi.TempInsertItem()
            Next
        End With
        ' After saving, the screen is reset and the pending count on the button is refreshed.
        MulaiTransaksi()

    End Sub

    Private Sub LoadPendingBtn_Click(sender As Object, e As EventArgs) Handles LoadPendingBtn.Click
        PendingForm.ShowDialog()
        ' Totals are recomputed from whatever rows the grid holds once the dialog closes.
        hitungTotal()

    End Sub

    ''' <summary>
    ''' Clears the customer, amounts and grid but keeps the note number, price tier and pending
    ''' keys, unlike MulaiTransaksi.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CekPending()
        CustomerNotaTXT.Text = ""
        CustomerNotaTXT.Focus()
        JumlahNotaTxt.Text = 0
        BiayaKirimTxt.Text = 0
        PotonganTxt.Text = 0
        TotalTxt.Text = 0
        DGV.Rows.Clear()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles InfoJualBtn.Click
        info_nota_jual_frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Removes the row through DGVHelperRemove and recomputes the totals; line numbers in column 0
    ''' are not renumbered.
    ''' </summary>
    Private Sub HapusItem_Click(sender As Object, e As EventArgs) Handles HapusItem.Click
        DGVHelperRemove(DGV)
        hitungTotal()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mirrors the subtotal into the large display box.
    ''' </summary>
    Private Sub JumlahNotaTxt_TextChanged(sender As Object, e As EventArgs) Handles JumlahNotaTxt.TextChanged
        JumlahzoomTxt.Text = JumlahNotaTxt.Text
    End Sub

    ''' <summary>
    ''' Runs LoadCustomer on a worker thread; it touches only ListCus and the customer table, not
    ''' any control.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        LoadCustomer()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        CustomerNotaTXT.AutoCompleteCustomSource = ListCus
    End Sub

    Private Sub KeteranganNotaTXT_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ecerRadio.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter with a code looks it up and fills the name (name and group joined by a comma), stock,
    ''' unit, all four prices, discount and buy price, then moves to quantity. An unknown code shows
    ''' a message and clears the entry fields.
    ''' </summary>
    Private Sub KodeBarangTXT_KeyDown(sender As Object, e As KeyEventArgs) Handles KodeBarangTXT.KeyDown
        If e.KeyCode = Keys.Enter Then
            If KodeBarangTXT.Text <> "" Then
                MasterBrg.Cari(KodeBarangTXT.Text, "")

                If MasterBrg.CariKetemu = True Then

                    NamaBarangTXT.Text = MasterBrg.FNamaBarang + "," + MasterBrg.FKelompok
                    StokTXT.Text = MasterBrg.FStok
                    SatuanBarangTxt.Text = MasterBrg.FSatuan
                    EcerTxt.Text = MasterBrg.HargaP4
                    P2Txt.Text = MasterBrg.FHargajual2
                    P1Txt.Text = MasterBrg.FHargajual1
                    P3Txt.Text = MasterBrg.FHargaJual
                    DiskonTxt.Text = MasterBrg.FDiskon1
                    HargaBeliTxt.Text = MasterBrg.FHargaBeli
                    QtyTxt.Focus()
                Else
                    MessageBox.Show("Kode Barang Tidak DiTemukan Gunakan [F3]", "Kode Barang Tidak ada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    barangkosong()
                End If
            Else
                ' An empty code opens the search dialog, then TAB moves focus on after it closes.
                CariBarang.ShowDialog()
                SendKeys.Send("{TAB}")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter on these tier radios returns focus to the item code box.
    ''' </summary>
    Private Sub P1Radio_KeyDown(sender As Object, e As KeyEventArgs) Handles ecerRadio.KeyDown, P1Radio.KeyDown, P2Radio.KeyDown
        If e.KeyCode = Keys.Enter Then
            KodeBarangTXT.Focus()

        End If

    End Sub

    ''' <summary>
    ''' A positive quantity adds the row, updates totals and clears the entry fields. A negative one
    ''' opens OpsiReturFrm instead, and a zero quantity does nothing.
    ''' </summary>
    Private Sub QtyTXT_KeyDown(sender As Object, e As KeyEventArgs) Handles QtyTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If KodeBarangTXT.TextLength > 0 And KodeBarangTXT.Text <> "" And QtyTxt.DoubleValue > 0 Then
                AddItem()
                hitungTotal()
                barangkosong()
                KodeBarangTXT.Focus()
            Else
                If KodeBarangTXT.TextLength > 0 And KodeBarangTXT.Text <> "" And QtyTxt.DoubleValue < 0 Then
                    OpsiReturFrm.ShowDialog()
                End If
            End If
        End If
    End Sub

    Private Sub KasPeriodeAktif_Click(sender As Object, e As EventArgs) Handles KasPeriodeAktif.Click
        ReportAktif_form.Text = "Cetak Aktif"
        ReportAktif_form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closes the price edit panel without changing the row.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        PaneEdit.Visible = False
    End Sub

    ''' <summary>
    ''' Enter acts like TAB here to move to the next control.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub CustomerNotaTXT_KeyDown(sender As Object, e As KeyEventArgs) Handles CustomerNotaTXT.KeyDown

    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Info_jual_barang.ShowDialog()
    End Sub
End Class

''' <summary>
''' Records a supplier purchase or, when the form's caption is "Retur Pembelian", a purchase return.
''' It uses one JualClass instance for the nota header and lines and one BarangClass instance for
''' item lookups. The caption sets jenistran (2 or 3) and ModeForm, and MulaiTransaksi prepares the
''' nota number, supplier autocomplete list and empty grid. A looked-up item code fills the entry
''' boxes, Enter on the quantity appends a grid row, and hitungTotal sums column 7 into the nota
''' total. Saving writes the header once and then every grid row under the single stock location
''' chosen by the radio buttons, then starts a fresh nota.
''' </summary>
Public Class BeliForm

    Private Transaksi As New JualClass
    Private MasterBrg As New BarangClass
    ''' <summary>
    ''' lokasi is a String but only ever receives 1 to 4, converted implicitly. ModeForm is True
    ''' only in return mode and picks the ModeTransaksi value used when saving.
    ''' </summary>
    Dim lokasi As String, ModeForm As Boolean = False
    ''' <summary>
    ''' Set to 2 for a purchase and 3 for a return, then passed to KunciTransaksi to get the nota
    ''' number.
    ''' </summary>
    Dim jenistran As Integer = 2
    Private Sub JualForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Me.Text = "Retur Pembelian" Then
            jenistran = 3
            Label9.Text = "Retur Pembelian"
            ModeForm = True
            PembelianBtn.Text = "R. Pembelian [F6]"
            InfoBeliBtn.Text = "Info Retur"
        Else
            jenistran = 2
        End If
        MulaiTransaksi()
        UserPeriodeBtn.Text = LoginName
        ' IdToko decides which location radios start checked or usable. For store 2 this code
        ' checks none, so the user must pick a location before PembelianBtn will save.
        Select Case Transaksi.Company.IdToko
            Case 1
                Radio1.Checked = True
                Radio2.Enabled = False
                Radio3.Enabled = False
                RRuko.Enabled = True
            Case 2
                Radio1.Enabled = False
                Radio2.Checked = False
                Radio3.Enabled = True
                RRuko.Enabled = True
            Case 3
                Radio1.Enabled = False
                Radio3.Checked = True
                Radio2.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Adds the first column of each supplier row to the autocomplete list, skipping DBNull values.
    ''' It runs on every MulaiTransaksi call.
    ''' </summary>
    Private Sub LoadCustomer()
        For i = 0 To Transaksi.FSupData.Rows.Count - 1
            If Not IsDBNull(Transaksi.FSupData.Rows(i).Item(0)) Then
                CustomerNotaTXT.AutoCompleteCustomSource.Add(Transaksi.FSupData.Rows(i).Item(0))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Leaving the code box repeats the lookup done on Enter and also fills the selling-price and
    ''' discount boxes. An empty code sends focus to the save button instead.
    ''' </summary>
    Private Sub KodeBarangTXT_LostFocus(sender As Object, e As EventArgs) Handles KodeBarangTXT.LostFocus
        If KodeBarangTXT.Text <> "" Then
            MasterBrg.Cari(KodeBarangTXT.Text, "")
            If MasterBrg.CariKetemu Then
                NamaBarangTXT.Text = MasterBrg.FNamaBarang & "," & MasterBrg.FKelompok
                StokTXT.Text = MasterBrg.FStok
                EcerTxt.Text = MasterBrg.FHargaJual
                P2Txt.Text = MasterBrg.FHargajual2
                P1Txt.Text = MasterBrg.FHargajual1
                DiskonTxt.Text = MasterBrg.FDiskon1
                HargabeliTxt.Text = MasterBrg.FHargaBeli
                SatuanTXT.Text = MasterBrg.FSatuan
            Else
                MessageBox.Show("Kode Barang Tidak DiTemukan Gunakan [F3]", "Kode Barang Tidak ada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                KodeBarangTXT.Text = ""
                KodeBarangTXT.Focus()
            End If
        Else
            PembelianBtn.Focus()
        End If
    End Sub

    ''' <summary>
    ''' F3 opens the item search dialog and F6 triggers the same path as clicking the save button.
    ''' </summary>
    Private Sub JualForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F3 Then
            CariBarang1.ShowDialog()
        End If
        If e.KeyCode = Keys.F6 Then
            PembelianBtn.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Resets the entry boxes after a row is added or a lookup fails, with quantity defaulting to
    ''' 1.
    ''' </summary>
    Private Sub barangkosong()
        KodeBarangTXT.Text = ""
        NamaBarangTXT.Text = ""
        StokTXT.Text = 0
        QtyTxt.Text = 1
        KodeBarangTXT.Focus()
    End Sub

    ''' <summary>
    ''' Sums column 7 through CurrToNum. With an empty grid the total box keeps its previous value,
    ''' including after the last row is removed.
    ''' </summary>
    Private Sub hitungTotal()
        If DGV.Rows.Count > 0 Then
            Dim total As Decimal = 0
            For r As Integer = 0 To DGV.Rows.Count - 1
                total += CDbl(CurrToNum(DGV.Rows(r).Cells(7).Value))
            Next
            JumlahNotaTxt.Text = total
        End If
    End Sub
    Private Sub HitungBayar()
        On Error Resume Next
    End Sub
    ''' <summary>
    ''' Appends one grid row from the entry boxes. The location is re-read from the radios here, and
    ''' the Else branch covers RRuko as 4.
    ''' </summary>
    Private Sub AddItem()
        If Radio1.Checked Then
            lokasi = 1
        ElseIf Radio2.Checked Then
            lokasi = 2
        ElseIf Radio3.Checked Then
            lokasi = 3
        Else
            lokasi = 4
        End If

        Dim row As Integer, kodebrg As String, namabrg As String, satuan As String, qty As Double,
                harga As Integer, potongan As Integer, total As Decimal
        ' The row number is taken before Rows.Add, so the first row gets 1.
        row = DGV.Rows.Count + 1
        kodebrg = KodeBarangTXT.Text
        namabrg = NamaBarangTXT.Text
        satuan = SatuanTXT.Text
        qty = QtyTxt.DoubleValue
        ' Assigning the text to an Integer rounds the price to a whole number, while column 8
        ' below keeps the unrounded DecimalValue.
        harga = HargabeliTxt.Text
        potongan = 0
        ' For example, price 12500 and quantity 2.5 give a line total of 31250. The discount
        ' column starts at 0, so no reduction applies.
        total = harga * qty
        DGV.Rows.Add()
        DGV(0, row - 1).Value = row
        DGV(1, row - 1).Value = kodebrg
        DGV(2, row - 1).Value = namabrg
        DGV(3, row - 1).Value = satuan
        DGV(4, row - 1).Value = qty
        DGV(5, row - 1).Value = harga
        DGV(6, row - 1).Value = 0
        DGV(7, row - 1).Value = total
        DGV(8, row - 1).Value = HargabeliTxt.DecimalValue
        DGV(9, row - 1).Value = lokasi
        DGV.FirstDisplayedScrollingRowIndex = DGV.Rows.Count - 1
    End Sub

    ''' <summary>
    ''' Column 0 is skipped so row numbers show without decimals. The first numeric value seen in
    ''' any other column switches that whole column to right-aligned N2.
    ''' </summary>
    Private Sub DGV_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGV.CellFormatting
        If e.ColumnIndex = 0 Then
            Exit Sub
        End If
        If IsNumeric(e.Value) Then
            DGV.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGV.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
        End If
    End Sub
    Private Sub PotonganTxt_TextChanged(sender As Object, e As EventArgs)
        HitungBayar()
    End Sub

    Private Sub BiayaKirimTxt_TextChanged(sender As Object, e As EventArgs)
        HitungBayar()
    End Sub
    ''' <summary>
    ''' Each cell set by AddItem or LoadRev raises this event. On Error Resume Next lets it pass
    ''' over rows whose other cells are still empty.
    ''' </summary>
    Private Sub DGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        On Error Resume Next

        ' Only edits to columns 4 and 5 recompute the line. Writing column 7 raises this event
        ' again, but that column is not matched, so the handler does not loop.
        If e.ColumnIndex = 5 Or e.ColumnIndex = 4 Then
            Dim pot As Decimal, qty As Integer, harga As Double
            ' Column 6 is a percentage. For example, 3 units at 10000 with 10 in column 6 give
            ' 30000 − 3000 = 27000.
            pot = DGV.Rows(e.RowIndex).Cells(6).Value / 100
            ' The local named qty reads column 5 and harga reads column 4. They are only
            ' multiplied together, so the swap does not change the result. Column 5 is truncated
            ' to Integer here.
            qty = DGV.Rows(e.RowIndex).Cells(5).Value
            harga = DGV.Rows(e.RowIndex).Cells(4).Value
            DGV.Rows(e.RowIndex).Cells(7).Value = qty * harga - (harga * qty * pot)
            hitungTotal()
        End If
    End Sub

    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellClick
        If e.ColumnIndex = 6 Then
        End If
    End Sub
    ''' <summary>
    ''' Starts a new nota. It fetches a fresh number for the current jenistran, reloads the supplier
    ''' list and clears the header and grid. It runs on load and after each save.
    ''' </summary>
    Public Sub MulaiTransaksi()
        If Me.Text = "Retur Pembelian" Then
            jenistran = 3
        Else
            jenistran = 2
        End If
        NomerNotaTxt.Text = Transaksi.KunciTransaksi(jenistran)
        LoadCustomer()
        CustomerNotaTXT.Text = ""
        CustomerNotaTXT.Focus()
        KeteranganNotaTXT.Text = ""
        JumlahNotaTxt.Text = 0
        DGV.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Clears the entry like MulaiTransaksi but keeps the current nota number and supplier list.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CustomerNotaTXT.Text = ""
        CustomerNotaTXT.Focus()
        KeteranganNotaTXT.Text = ""
        JumlahNotaTxt.Text = 0
        DGV.Rows.Clear()
    End Sub

    Private Sub PembelianBtn_Click(sender As Object, e As EventArgs) Handles PembelianBtn.Click
        ' Saving needs a location radio checked. An empty grid does nothing and shows no
        ' message.
        If Radio1.Checked = False And Radio2.Checked = False And Radio3.Checked = False And RRuko.Checked = False Then
            MessageBox.Show("pilih dulu lokasi stok barangnya", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If DGV.RowCount > 0 Then
                If MessageBox.Show(String.Format("Simpan {0}", Label9.Text), "Kofirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    SimpanPembelian()
                    MulaiTransaksi()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the header from the form into Transaksi, calls NewBeli once, then calls InsertBeli
    ''' once per grid row with the same mode.
    ''' </summary>
    Private Sub SimpanPembelian()
        Me.Cursor = Cursors.WaitCursor
        Transaksi.FKunciTran = NomerNotaTxt.Text
        ' The date is passed as text in a fixed year-month-day 24-hour layout, independent of the
        ' machine culture.
        Transaksi.FTglTran = TanggalNotaDT.Value.ToString("yyyy-MM-dd HH:mm:ss")
        Transaksi.FCustomer = CustomerNotaTXT.Text
        Transaksi.FKeterangan = KeteranganNotaTXT.Text
        Transaksi.FNoPeriode = 0
        ' UserPeriodeBtn carries LoginName, set during load.
        Transaksi.FUserId = UserPeriodeBtn.Text
        If ModeForm Then
            Transaksi.FModeTransaksi = ModeTransaksi.ReturPembelian
        Else
            Transaksi.FModeTransaksi = ModeTransaksi.Pembelian
        End If

        ' The total is whatever hitungTotal last wrote, not a fresh sum of the grid.
        Transaksi.FTotalNota = JumlahNotaTxt.Text
        Transaksi.FBiayaKirim = 0
        Transaksi.FTagihanNota = 0
        Transaksi.FPotongan = 0
        ' Same mapping as AddItem: Radio3 is 3 and RRuko is 4.
        If Radio1.Checked Then
            lokasi = 1
        ElseIf Radio2.Checked Then
            lokasi = 2
        ElseIf Radio3.Checked Then
            lokasi = 3
        ElseIf RRuko.Checked Then
            lokasi = 4
        End If
        Transaksi.Lokasi = lokasi

        Transaksi.NewBeli(Transaksi.FModeTransaksi)

        With DGV
            For i As Integer = 0 To .RowCount - 1
                Transaksi.DFNoUrut = .Rows(i).Cells(0).Value
                Transaksi.DFKodeBrg = .Rows(i).Cells(1).Value
                ' Quantity is read by the column name cQty while the other cells are read by
                ' index. Column 9 is not sent, so every line takes the form-level lokasi.
                Transaksi.DFQty = .Rows(i).Cells("cQty").Value
                Transaksi.DFharga = 0
                Transaksi.DFDiskon = .Rows(i).Cells(6).Value
                Transaksi.DFDiskon1 = 0
                Transaksi.DFJumlah = .Rows(i).Cells(7).Value
                Transaksi.DFHargaBeli = .Rows(i).Cells(8).Value
                Transaksi.Lokasi = lokasi
                Transaksi.InsertBeli(Transaksi.FModeTransaksi)
            Next

        End With

        Me.Cursor = Cursors.Default
        CustomerNotaTXT.Focus()
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which asks for its own confirmation before anything is disposed.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If MessageBox.Show(String.Format("Tutup {0}", Label9.Text), "Konfirmasi", MessageBoxButtons.YesNo,
             MessageBoxIcon.Question) = DialogResult.Yes Then
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Answering No cancels the close. Answering Yes disposes both data objects before FormClosed
    ''' disposes the form.
    ''' </summary>
    Private Sub BeliForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If MessageBox.Show(String.Format("Tutup Tutup {0}", Label9.Text), "Konfirmasi", MessageBoxButtons.YesNo,
             MessageBoxIcon.Question) = DialogResult.Yes Then
            Transaksi.Dispose()
            MasterBrg.Dispose()
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the total after the selected row is removed.
    ''' </summary>
    Private Sub HapusItem_Click(sender As Object, e As EventArgs) Handles HapusItem.Click
        DGVHelperRemove(DGV)
        hitungTotal()
    End Sub


    ''' <summary>
    ''' In return mode the info form's caption is set before it is shown, so it opens in its return
    ''' view.
    ''' </summary>
    Private Sub InfoBeliBtn_Click(sender As Object, e As EventArgs) Handles InfoBeliBtn.Click
        If ModeForm Then
            InfoBeliForm.Text = "Retur Pembelian"
        End If
        InfoBeliForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a button is cleared, so lokasi can end up holding an
    ''' unchecked button's value. AddItem and SimpanPembelian read the Checked states again for this
    ''' reason.
    ''' </summary>
    Private Sub Radio1_CheckedChanged(sender As Object, e As EventArgs) Handles Radio1.CheckedChanged
        lokasi = 1
    End Sub

    Private Sub Radio2_CheckedChanged(sender As Object, e As EventArgs) Handles Radio2.CheckedChanged
        lokasi = 2
    End Sub

    Private Sub Radio3_CheckedChanged(sender As Object, e As EventArgs) Handles Radio3.CheckedChanged
        lokasi = 3
    End Sub

    ''' <summary>
    ''' Enter on any of the three radios moves focus to the item code box.
    ''' </summary>
    Private Sub Radio1_KeyDown(sender As Object, e As KeyEventArgs) Handles Radio1.KeyDown, Radio2.KeyDown, Radio3.KeyDown
        If e.KeyCode = Keys.Enter Then
            KodeBarangTXT.Focus()
        End If
    End Sub

    Private Sub QtyTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles QtyTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If KodeBarangTXT.TextLength > 0 And KodeBarangTXT.Text <> "" Then
                ' Here RRuko and the no-selection case both map to 3, but AddItem then recomputes
                ' lokasi from the radios.
                If Radio2.Checked Then lokasi = 2 Else If Radio1.Checked Then lokasi = 1 Else lokasi = 3
                AddItem()
                hitungTotal()
                barangkosong()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter looks up the code and fills name, stock, unit and purchase price. An empty code opens
    ''' the search dialog instead. Focus then moves to the quantity box in every case.
    ''' </summary>
    Private Sub KodeBarangTXT_KeyDown(sender As Object, e As KeyEventArgs) Handles KodeBarangTXT.KeyDown
        If e.KeyCode = Keys.Enter Then
            If KodeBarangTXT.Text <> "" Then
                MasterBrg.Cari(KodeBarangTXT.Text, "")
                If MasterBrg.CariKetemu Then
                    NamaBarangTXT.Text = MasterBrg.FNamaBarang & "," & MasterBrg.FKelompok
                    StokTXT.Text = MasterBrg.FStok
                    HargabeliTxt.Text = MasterBrg.FHargaBeli
                    SatuanTXT.Text = MasterBrg.FSatuan
                Else
                    MessageBox.Show("Kode Barang Tidak DiTemukan Gunakan [F3]", "Kode Barang Tidak ada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    barangkosong()
                End If
            Else
                CariBarang1.ShowDialog()
            End If

            QtyTxt.Focus()
        End If
    End Sub

    Private Sub BeliForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    ''' <summary>
    ''' Enter behaves like Tab, moving focus on from the price box.
    ''' </summary>
    Private Sub HargabeliTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles HargabeliTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If

    End Sub

    Private Sub KodeBarangTXT_TextChanged(sender As Object, e As EventArgs) Handles KodeBarangTXT.TextChanged

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    ''' <summary>
    ''' Double-clicking the title label appends the rows from the revision CSV file to the grid.
    ''' </summary>
    Private Sub Label9_DoubleClick(sender As Object, e As EventArgs) Handles Label9.DoubleClick
        LoadRev()
    End Sub

    ''' <summary>
    ''' Reads the semicolon-delimited file from the program start folder, skipping its header line.
    ''' For each row, fields 1 to 4 become code, name, unit and a number written into column 4.
    ''' Field 0 is not used.
    ''' </summary>
    Private Sub LoadRev()
        Dim strfile As String = StartPath() & "\stok_perlu_revisi.csv"
        Dim kodebrg As String,
            nmbrg As String, satuan As String, hargabeli As Double
        Using parser As FileIO.TextFieldParser =
       New FileIO.TextFieldParser(strfile)

            ' Tell parser our settings   
            parser.TextFieldType = FileIO.FieldType.Delimited
            parser.Delimiters = New String() {";"}

            parser.ReadLine()  ' Headers contain name of columns   

            ' Keep reading until program reaches end of file   
            Dim currentRow As String()
            While Not parser.EndOfData

                ' Assign values of each cell to variable   
                currentRow = parser.ReadFields()
                kodebrg = currentRow(1)
                nmbrg = currentRow(2)
                satuan = currentRow(3)
                ' The field text is converted to Double using the current culture. A row with
                ' fewer than five fields or a non-numeric field 4 throws here.
                hargabeli = currentRow(4)
                DGV.Rows.Add()
                DGV(0, DGV.Rows.Count - 1).Value = DGV.Rows.Count
                DGV(1, DGV.Rows.Count - 1).Value = kodebrg
                DGV(2, DGV.Rows.Count - 1).Value = nmbrg
                DGV(3, DGV.Rows.Count - 1).Value = satuan
                DGV(4, DGV.Rows.Count - 1).Value = hargabeli
                ' Column 5 is set to 0, so the product rule in DGV_CellValueChanged gives these
                ' rows a line total of 0. hitungTotal is not called afterwards.
                DGV(5, DGV.Rows.Count - 1).Value = 0
                DGV(7, DGV.Rows.Count - 1).Value = 0
                ' Every imported row is assigned location 1, regardless of the selected radio.
                DGV(9, DGV.Rows.Count - 1).Value = 1
            End While
        End Using
    End Sub

End Class

' Records a stock transfer between two warehouse locations. Source and destination lists are
' filled from stok_alias, items are looked up against the source location and collected in the
' grid, and the grid is then saved through a JualClass object. A plain-text slip can be printed
' after saving. KodeBarangTXT_KeyDown fills the item fields, QtyTxt_KeyDown turns them into a grid
' row, and PembelianBtn_Click checks the locations before calling SimpanMutasi, which may call
' DoPrint. DoPrint relies on PrintHeader, ItemsToBePrinted and PrintFooter running in that order,
' each adding to the shared TextToPrint field.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports RawPrint

Public Class MutasiGudangFrm
    ''' <summary>
    ''' Transaksi supplies the transaction number and the autocomplete values. TJual is a separate
    ''' instance that receives the header and lines on save and supplies the printer name and
    ''' company details for the slip.
    ''' </summary>
    Dim Transaksi As New JualClass
    Dim Periode As New PeriodeKasirClass
    Dim MasterBrg As New BarangClass
    Dim TJual As New JualClass
    Public lokasi As String
    ''' <summary>
    ''' Shared buffer for the slip. PrintHeader replaces its contents, later builders append to it,
    ''' and DoPrint writes it to a file.
    ''' </summary>
    Dim TextToPrint As String = ""
    Dim StringToPrint As String
    Dim hargas As String
    Dim mstrOpenDrawerCode = ChrW(27) & "p07y"
    Dim mstrPartialCutCode = Chr(27) & Chr(105)
    Dim mstrFullCutCode = Chr(27) & Chr(109)
    Dim panjang2 As Integer = 32
    Dim panjang As Integer = 70
    ''' <summary>
    ''' Set from the company record on load, then replaced by the source location's id on each item
    ''' lookup.
    ''' </summary>
    Public idToko As Integer
    Dim jumlahGudang As Integer = 0
    Private Const DRAFT_17 As String = ChrW(27) & ChrW(0) & ChrW(27) & "x" & ChrW(0) & ChrW(27) & ChrW(27) & ChrW(0) & ChrW(15) & ChrW(27) & ChrW(36) & ChrW(32) & ChrW(1)
    Dim sync_data As String
    Dim arr_sync_data() As String
    Dim s_lokasi As String = ""
    Dim s_value As String = ""
    ''' <summary>
    ''' MulaiTransaksi runs before the user field is filled, so its setup does not depend on
    ''' CustomerNotaTXT.
    ''' </summary>
    Private Sub JualForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        idToko = Periode.Company.idToko
        MulaiTransaksi()
        UserPeriodeBtn.Text = LoginName
        LokasiStok()
        CustomerNotaTXT.Text = MDI.UserAktif.Text
    End Sub
    ''' <summary>
    ''' Each item reads "alias|stok", with stok1 excluded, and both combos get the same list. Later
    ''' code uses only the last character of the chosen text as the location id, so "Gudang|stok3"
    ''' yields "3". A stok value must therefore end in a one-character id.
    ''' </summary>
    Private Sub LokasiStok()
        Dim lokasi As New DataTable
        lokasi.Load(MySqlHelper.ExecuteReader(varConString, "select concat(alias,'|',stok) dlokasi from stok_alias where stok<>'stok1'"))
        For i As Integer = 0 To lokasi.Rows.Count - 1
            asalCombo.Items.Add(lokasi(i).Item(0))
            tujuanCombo.Items.Add(lokasi(i).Item(0))
        Next

    End Sub

    ''' <summary>
    ''' Adds every non-null first-column value of Transaksi.FSupData to the autocomplete list. It
    ''' runs on each MulaiTransaksi, so the values are added again every time.
    ''' </summary>
    Private Sub LoadCustomer()
        'Customer
        For a As Integer = 0 To Transaksi.FSupData.Rows.Count - 1
            If Not IsDBNull(Transaksi.FSupData.Rows(a).Item(0)) Then
                CustomerNotaTXT.AutoCompleteCustomSource.Add(Transaksi.FSupData.Rows(a).Item(0))
            End If
        Next
    End Sub

    ''' <summary>
    ''' F6 goes through PembelianBtn, so the same location check and confirmation apply as for a
    ''' mouse click.
    ''' </summary>
    Private Sub JualForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F3 Then
            CariMutasiGudang.ShowDialog()

        End If


        If e.KeyCode = Keys.F6 Then
            PembelianBtn.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Clears the item fields after a row is added, with quantity reset to 1 and focus returned to
    ''' the code box for the next item.
    ''' </summary>
    Private Sub barangkosong()
        KodeBarangTXT.Text = ""
        NamaBarangTXT.Text = ""
        StokTXT.Text = 0
        QtyTxt.Text = 1
        KodeBarangTXT.Focus()
    End Sub

    ''' <summary>
    ''' Adds cell 7 of every row, converted by CurrToNum, into a local Decimal. An empty grid skips
    ''' the loop.
    ''' </summary>
    Private Sub hitungTotal()
        If DGV.Rows.Count > 0 Then
            Dim total As Decimal
            total = 0
            For a = 0 To DGV.Rows.Count - 1
                total = total + CurrToNum(DGV.Rows(a).Cells(7).Value)
            Next

        End If
    End Sub
    Private Sub HitungBayar()

        On Error Resume Next

    End Sub

    ''' <summary>
    ''' Builds one grid row from the item fields. NO follows the current row count, so the first row
    ''' is 1.
    ''' </summary>
    Private Sub AddItem()
        Dim NO As Integer = DGV.Rows.Count + 1
        Dim kode As String = KodeBarangTXT.Text
        Dim nama As String = Me.NamaBarangTXT.Text
        Dim satuan As String = SatuanTxt.Text
        ' These assignments convert text implicitly, so non-numeric text in QtyTxt or HargaBeliTxt
        ' throws here, before any row is added.
        Dim qty As Double = QtyTxt.Text
        Dim harga As Integer = HargaBeliTxt.Text
        Dim nilaidiskon As Integer = 0
        ' harga * qty is a Double that rounds when stored as Integer, half to even. For example,
        ' 1500 × 2.5 gives 3750.
        Dim Jumlah As Integer = harga * qty
        s_lokasi = sync_data
        s_value = ""
        ' Values go in by position, one per grid column (8). SimpanMutasi and ItemsToBePrinted read
        ' cells 0, 1, 2, 3 and 4 as number, code, name, unit and quantity, hitungTotal cell 7.
        DGV.Rows.Add(New String() {NO, kode, nama, satuan, qty, NumToCurr(harga), nilaidiskon, NumToCurr(Jumlah)})
        ' Scrolls the grid so the row just added is visible.
        DGV.FirstDisplayedScrollingRowIndex = DGV.Rows.Count - 1
    End Sub

    Private Sub PotonganTxt_TextChanged(sender As Object, e As EventArgs)
        HitungBayar()
    End Sub

    Private Sub BiayaKirimTxt_TextChanged(sender As Object, e As EventArgs)
        HitungBayar()
    End Sub

    ''' <summary>
    ''' Runs only for column 6, read as a discount percent, and recomputes cell 7 as qty × price ×
    ''' (1 − percent/100). For example, qty 2, price 5000 and 10 give 10000 − 1000 = 9000. Writing
    ''' cell 7 raises this event again for column 7, and the column check stops it there.
    ''' </summary>
    Private Sub DGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        On Error Resume Next
        Dim xdiskon, xharga, xQty, xdisc As Decimal
        If e.ColumnIndex = 6 Then
            xdisc = DGV.Rows(e.RowIndex).Cells(6).Value / 100
            xharga = DGV.Rows(e.RowIndex).Cells(5).Value
            xQty = DGV.Rows(e.RowIndex).Cells(4).Value
            xdiskon = (xQty * xharga) - (xQty * xharga * xdisc)
            DGV.Rows(e.RowIndex).Cells(7).Value = xdiskon
            hitungTotal()
            HitungBayar()
        End If
    End Sub

    ''' <summary>
    ''' Called on load and after each save. It takes a new number with KunciTransaksi(4), using the
    ''' same 4 that SimpanMutasi passes to NewTrans, and leaves the two location combos as they
    ''' were.
    ''' </summary>
    Sub MulaiTransaksi()
        NomerNotaTxt.Text = Transaksi.KunciTransaksi(4)
        LoadCustomer()
        KeteranganNotaTXT.Text = ""
        DGV.Rows.Clear()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CustomerNotaTXT.Text = MDI.UserAktif.Text
        CustomerNotaTXT.Focus()
        KeteranganNotaTXT.Text = ""
        ' This does not fetch a new number. CustomerNotaTXT is read-only, so it is set back to
        ' the active user.
        DGV.Rows.Clear()

    End Sub

    ''' <summary>
    ''' An empty grid does nothing. MulaiTransaksi runs only after a confirmed save, so declining
    ''' keeps the grid and number for another try.
    ''' </summary>
    Private Sub PembelianBtn_Click(sender As Object, e As EventArgs) Handles PembelianBtn.Click
        If DGV.RowCount > 0 Then
            ' Passes only when both combos are filled and differ. Choosing the same location
            ' twice, or leaving one blank, shows the warning.
            If Not (asalCombo.Text <> tujuanCombo.Text And (asalCombo.Text <> "" And tujuanCombo.Text <> "")) Then
                MessageBox.Show("Lokasi Tujuan Harap Di Tentukan Terlebih Dahulu", "Cek Lokasi Tujuan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If MessageBox.Show("Simpan Data Mutasi", "Kofirmasi Mutasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                SimpanMutasi()
                MulaiTransaksi()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the form into TJual's header fields, then calls NewTrans(4) once, after every header
    ''' field is set and before any line is inserted. Every money field is set to zero.
    ''' </summary>
    Private Sub SimpanMutasi()
        With TJual
            .FKunciTran = NomerNotaTxt.Text
            ' The date is stored in year-month-day form, while the printed slip shows
            ' day-month-year.
            .FTglTran = TanggalNotaDT.Value.ToString("yyyy-MM-dd")
            .FCustomer = CustomerNotaTXT.Text
            .FKeterangan = KeteranganNotaTXT.Text
            .FNoPeriode = 0
            .FUserId = UserPeriodeBtn.Text
            .FModeTransaksi = ModeTransaksi.Mutasi
            .FBiayaKirim = 0
            .FTagihanNota = 0
            .FPotongan = 0
            ' Source and destination are reduced to their last character. For example,
            ' "Toko|stok2" becomes "2".
            .Lokasi = Microsoft.VisualBasic.Right(asalCombo.Text, 1)
            .s_value = ""
            .S_Lokasi = Microsoft.VisualBasic.Right(tujuanCombo.Text, 1)


            .NewTrans(4)
            With DGV
                'SET VARIABEL DATA DAN ISI DATA
                For a = 0 To .RowCount - 1
                    TJual.DFNoUrut = .Rows(a).Cells(0).Value
                    TJual.DFKodeBrg = .Rows(a).Cells(1).Value
                    TJual.DFQty = .Rows(a).Cells(4).Value
                    TJual.DFharga = 0
                    TJual.DFDiskon = 0
                    TJual.DFDiskon1 = 0
                    TJual.DFJumlah = 0
                    TJual.DFHargaBeli = 0
                    TJual.InsertItemMutasiGudang("")
                Next

            End With
        End With
        ' The grid is still filled here, because PembelianBtn_Click calls MulaiTransaksi only
        ' after this method returns, so the slip lists the saved rows.
        If MessageBox.Show("Langsung Cetak Bukti Mutasi", "Cetak Mutasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            DoPrint("Grosir", 1)
        End If
        CustomerNotaTXT.Focus()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If MessageBox.Show("Tutup Form Pebuatan Surat Mutasi", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Answering No sets e.Cancel, which keeps the form open with its grid intact.
    ''' </summary>
    Private Sub BeliForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If MessageBox.Show("Tutup Form Pembelian", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Dispose()
        Else
            e.Cancel = True
        End If
    End Sub


    Private Sub QtyTXT_Validated(sender As Object, e As EventArgs)

    End Sub

    Private Sub HapusItem_Click(sender As Object, e As EventArgs) Handles HapusItem.Click
        DGVHelperRemove(DGV)
    End Sub

    Private Sub InfoBeliBtn_Click(sender As Object, e As EventArgs) Handles InfoBeliBtn.Click
        InfoMutasiForm.ShowDialog()
    End Sub

    Private Sub KodeBarangTXT_TextChanged(sender As Object, e As EventArgs) Handles KodeBarangTXT.TextChanged

    End Sub

    ''' <summary>
    ''' For "Grosir", builds the full slip in TextToPrint, writes it to a tick-named .prn file under
    ''' Temp in the startup folder, and sends it raw to TJual.FPrinterEcer. Any other Tipe sends an
    ''' empty file. File.WriteAllText throws if the Temp folder does not exist.
    ''' </summary>
    Sub DoPrint(Tipe As String, Jenis As Integer)
        Dim fileName As String
        Dim PR As New Printer
        If Tipe = "Grosir" Then
            TextToPrint = ""
            PrintHeader()
            ItemsToBePrinted()
            PrintFooter()
            TextToPrint = TextToPrint & vbNewLine
            TextToPrint = TextToPrint & vbNewLine
            TextToPrint = TextToPrint & vbNewLine
            TextToPrint = TextToPrint & mstrFullCutCode

            ' The loop runs once. Raising the upper bound would print more copies, each from its
            ' own file.
            For i As Integer = 1 To 1
                'cetak
                fileName = System.Windows.Forms.Application.StartupPath & "\Temp\" & Now.Ticks & ".prn"
                File.WriteAllText(fileName, TextToPrint)
                PR.PrintRawFile(TJual.FPrinterEcer, fileName, False)
                ' The temporary file is removed after PrintRawFile returns.
                File.Delete(fileName)
            Next
        Else
            TextToPrint = ""
            fileName = System.Windows.Forms.Application.StartupPath & "\Temp\" & Now.Ticks & ".prn"
            File.WriteAllText(fileName, TextToPrint)
            PR.PrintRawFile(TJual.FPrinterEcer, fileName, False)
        End If

    End Sub

    ''' <summary>
    ''' Adds a row on Enter only when a code is present. A failed lookup clears the code, so Enter
    ''' then adds nothing.
    ''' </summary>
    Private Sub QtyTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles QtyTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If KodeBarangTXT.TextLength > 0 And Me.KodeBarangTXT.Text <> "" Then

                AddItem()
                hitungTotal()

                barangkosong()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up items only after the locations pass the same check as saving. An empty code opens
    ''' the search dialog instead. Focus moves to QtyTxt after every Enter in this branch, whether
    ''' or not the lookup succeeded.
    ''' </summary>
    Private Sub KodeBarangTXT_KeyDown(sender As Object, e As KeyEventArgs) Handles KodeBarangTXT.KeyDown

        If asalCombo.Text <> tujuanCombo.Text And (asalCombo.Text <> "" And tujuanCombo.Text <> "") Then
            If e.KeyCode = Keys.Enter Then
                If KodeBarangTXT.Text <> "" Then
                    ' This conversion to Integer sits before the Try, so a non-digit final
                    ' character is not caught by the handler below.
                    idToko = Microsoft.VisualBasic.Right(asalCombo.Text, 1)
                    Try
                        With MasterBrg
                            .Cari(Me.KodeBarangTXT.Text, idToko)
                            If .CariKetemu Then
                                ' Name and group are shown together, separated by a comma. The
                                ' stock shown is the stock at the source location passed to Cari.
                                NamaBarangTXT.Text = .FNamaBarang & "," & .FKelompok
                                StokTXT.Text = .FStok
                                SatuanTxt.Text = .FSatuan

                            Else
                                MessageBox.Show("Kode Barang Tidak DiTemukan Gunakan [F3]", "Kode Barang Tidak ada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                                KodeBarangTXT.Text = ""
                                KodeBarangTXT.Focus()
                            End If
                        End With
                    Catch ex As Exception
                        MessageBox.Show("Stok Asal Tidak diTemukan", "Cek Stok Asal")
                        KodeBarangTXT.Text = ""

                    End Try
                Else

                    CariMutasiGudang.ShowDialog()
                End If
                QtyTxt.Focus()
            End If
        Else
            MessageBox.Show("Lokasi Tujuan Harap Di Tentukan Terlebih Dahulu", "Cek Lokasi Tujuan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If
    End Sub

    ''' <summary>
    ''' Must run first when printing, because the assignment below replaces whatever TextToPrint
    ''' held.
    ''' </summary>
    Sub PrintHeader()

        Dim no_invoice As String
        Dim tanggal As String
        Dim customer As String
        Dim kasir As String


        no_invoice = NomerNotaTxt.Text
        ' H:m:s is not zero-padded, so 9:05:03 prints as "9:5:3".
        tanggal = TanggalNotaDT.Value.ToString("dd-MM-yyyy H:m:s")
        customer = CustomerNotaTXT.Text
        kasir = tujuanCombo.Text

        TextToPrint = DRAFT_17 & vbNewLine

        Dim StringToPrint As String = TJual.Company.nama.ToUpper
        Dim panjangteks As Integer = StringToPrint.Length
        ' This centres the text in 37 columns. Halves round to even, so a 20-character name gets 8
        ' spaces. A name or address longer than 37 gets no padding.
        Dim space1 As String = New String(" ", Math.Max(0, (37 - panjangteks) / 2))
        TextToPrint = TextToPrint & space1 & StringToPrint & vbNewLine

        StringToPrint = TJual.Company.alamat
        panjangteks = StringToPrint.Length
        space1 = New String(" ", Math.Max(0, (37 - panjangteks) / 2))
        TextToPrint = TextToPrint & space1 & StringToPrint & vbNewLine

        StringToPrint = "Telp " & TJual.Company.telp
        panjangteks = StringToPrint.Length
        ' Unlike the two lines above, this one has no Math.Max, so a phone line longer than 37
        ' characters gives a negative count and throws.
        space1 = New String(" ", (37 - panjangteks) / 2)
        TextToPrint = TextToPrint & space1 & StringToPrint

        TextToPrint = TextToPrint & DRAFT_17 & vbNewLine

        StringToPrint = "--------------------------------------------------------"

        panjangteks = StringToPrint.Length
        TextToPrint = TextToPrint & StringToPrint & vbNewLine

        StringToPrint = "No.Nota Mutasi : " & no_invoice & "/" & tanggal
        panjangteks = StringToPrint.Length
        Dim jarak_inv As String = New String(" ", 5)
        TextToPrint = TextToPrint & StringToPrint & vbNewLine

        ' The "Kasir" line prints the active user from CustomerNotaTXT and the destination text.
        StringToPrint = "Kasir          : " & customer & "/" & kasir
        panjangteks = StringToPrint.Length
        Dim jarak_customer As String = New String(" ", 5)
        TextToPrint = TextToPrint & StringToPrint & vbNewLine

        StringToPrint = "---------------------------------------------------------"

        panjangteks = StringToPrint.Length
        Dim space As String = New String(" ", (panjang - panjangteks) / 2)

        TextToPrint = TextToPrint & StringToPrint & vbNewLine


        Dim jarak_kd As String = New String(" ", 10)
        Dim space_qty As String = New String(" ", 3)
        ' Column headings, which line up roughly with the fixed widths used by ItemsToBePrinted.
        TextToPrint = TextToPrint & "No.  Kode            Nama Barang" & jarak_kd & " Satuan" & space_qty & " Qty " & vbNewLine
        StringToPrint = "---------------------------------------------------------"


        panjangteks = StringToPrint.Length

        TextToPrint = TextToPrint & StringToPrint & vbNewLine


    End Sub
    ''' <summary>
    ''' Builds one fixed-width line per grid row and appends all of them at once. Each line has the
    ''' number right-aligned in 3 plus a dot, a space, the code padded to 15, the name cut or padded
    ''' to 25, the unit right-aligned in 5 and the quantity right-aligned in 5.
    ''' </summary>
    Sub ItemsToBePrinted()
        Dim no, kode_brg, nama_brg, unit, ket_harga, tot_audit, tot_diskon, tot_itm, qty As String
        Dim jumlah As String = ""
        Dim hpp As String = ChrW(27) & "m"
        Dim fb As String
        Dim totalitem2 As String = ""


        Dim subtotal As Integer = 0

        For baris = 0 To DGV.Rows.Count - 1
            With DGV
                no = .Rows(baris).Cells(0).Value
                kode_brg = .Rows(baris).Cells(1).Value
                nama_brg = .Rows(baris).Cells(2).Value
                unit = .Rows(baris).Cells(3).Value
                qty = .Rows(baris).Cells(4).Value

                Dim nodot As String = no & "."

                Dim nourut, nb, kb, ukodebrg, nama, kama, jum, k_jum As String
                'nourut 
                Try
                    ' A number longer than 3 characters makes the count negative and throws. The
                    ' handler then uses 3 spaces, so 1000 prints as "   1000.".
                    Dim space_no As String = New String(" ", 3 - no.Length)

                    nourut = space_no & nodot
                Catch ex As Exception
                    Dim space_no As String = New String(" ", 3)

                    nourut = space_no & nodot
                End Try

                'NB atau Nama Barang
                nb = nama_brg
                kb = kode_brg
                'kode barang kb
                Try
                    ' A code longer than 15 characters throws here, and the handler keeps the
                    ' whole code plus 15 spaces, which widens that line.
                    Dim space_kb As String = New String(" ", 15 - kb.Length)
                    ukodebrg = kb & space_kb
                Catch ex As Exception
                    Dim space_kb As String = New String(" ", 15)
                    ukodebrg = kb & space_kb

                End Try

                'mencari panjang teks pada nama
                nama = nb.ToString.Length

                'nama barang
                If nama > 25 Then
                    nama = 25
                    nb = Microsoft.VisualBasic.Left(nama_brg, 25)
                End If

                'panjang nama dan selisih spasi yang harus ditambahkan
                Dim space_nb As String = New String(" ", 25 - nama)

                nama = nb & space_nb

                'satuan
                jum = unit.Length
                ' A unit over 5 characters gets one space and its first five characters, trimmed.
                ' A shorter unit is right-aligned in 5, so "PCS" becomes "  PCS".
                If unit.Length > 5 Then
                    k_jum = New String(" ", 1)
                Else
                    k_jum = New String(" ", 5 - jum)
                End If
                jumlah = k_jum & Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Left(unit, 5))

                'qty
                Dim ksatuan As String = qty.ToString.Length
                Dim k_satuan As String
                ' A quantity longer than 5 characters gets no padding, which pushes it past the
                ' column.
                If qty.ToString.Length > 5 Then
                    k_satuan = New String(" ", 0)
                Else
                    k_satuan = New String(" ", 5 - ksatuan)

                End If


                ' The rows are collected here and added to TextToPrint only after the loop.
                totalitem2 = totalitem2 & nourut & " " & ukodebrg & nama & jumlah & k_satuan & qty & vbNewLine

                fb = totalitem2.Length


            End With
        Next baris

        TextToPrint = TextToPrint & totalitem2

    End Sub

    ''' <summary>
    ''' Closes the slip with a rule line, a printer control sequence and a centred check notice. The
    ''' notice is 27 characters long, so (37 − 27) / 2 gives 5 leading spaces.
    ''' </summary>
    Sub PrintFooter()
        Dim StringToPrint As String = "---------------------------------------------------------"
        Dim panjangteks As Integer = StringToPrint.Length
        Dim space1 As String = New String(" ", (panjang - panjangteks) / 2)
        TextToPrint = TextToPrint & StringToPrint & vbNewLine
        TextToPrint = TextToPrint & ChrW(27) & "p" & ChrW(0) & ChrW(27) & "x" & ChrW(0) & ChrW(27) & "M" & ChrW(27) & "W" & ChrW(0) & ChrW(18) & ChrW(27) & ChrW(36) & ChrW(32) & ChrW(1) & vbNewLine

        StringToPrint = "Barang Harap Di Cek Kembali"
        panjangteks = StringToPrint.Length
        space1 = New String(" ", (37 - panjangteks) / 2)
        TextToPrint = TextToPrint & space1 & StringToPrint & vbNewLine

    End Sub

End Class

' Records a stock transfer to another location. The user picks a destination radio button, looks
' an item up by code, types a quantity for each warehouse column of DGStok, and adds the item as a
' row of DGV. On load, DataGridStok builds the DGStok columns from company.sync_data and sets
' jumlahGudang to the last column index; AddItem, the DGStok handlers and SimpanMutasi all loop up
' to that index. SimpanMutasi copies the header and each DGV row into TJual, exports the transfer,
' and can print a slip through DoPrint. DoPrint has PrintHeader, ItemsToBePrinted and PrintFooter
' build the shared TextToPrint buffer, then sends it to the printer raw.
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Public Class MutasiForm
    ''' <summary>
    ''' Transaksi and TJual are separate JualClass instances. Transaksi supplies the connection
    ''' string, the next note number and the customer list. TJual carries the header and detail
    ''' fields for saving, exporting and printing.
    ''' </summary>
    Dim Transaksi As New JualClass
    Dim Periode As New PeriodeKasirClass
    Dim MasterBrg As New BarangClass
    Dim TJual As New JualClass
    ''' <summary>
    ''' Destination chosen by the radio buttons, stored as the text "1", "2" or "3". It is written
    ''' to each DGV row and to TJual.Lokasi.
    ''' </summary>
    Public lokasi As String

#Region "Variable dan Koneksi DataBase"

#End Region

    Dim TextToPrint As String = ""
    Dim StringToPrint As String
    Dim hargas As String

    ''' <summary>
    ''' Control strings sent raw to the printer. Of these three, DoPrint appends mstrFullCutCode
    ''' after the slip.
    ''' </summary>
    Dim mstrOpenDrawerCode = Chr(27) & Chr(112) & Chr(48) & Chr(55) & Chr(121)
    Dim mstrPartialCutCode = Chr(27) & Chr(105)
    Dim mstrFullCutCode = Chr(27) & Chr(109)

    Dim panjang2 As Integer = 32
    ''' <summary>
    ''' panjang feeds the padding widths Spasi8 and Spasi044, which are computed but not added to
    ''' the printed text.
    ''' </summary>
    Dim panjang As Integer = 70
    ''variable printer''
    Public idToko As Integer
    ''' <summary>
    ''' Highest zero-based DGStok column index. DataGridStok sets it to the sync_data token count
    ''' minus one.
    ''' </summary>
    Dim jumlahGudang As Integer = 0

    ''' <summary>
    ''' Space-separated location list read from company.sync_data. AddItem also copies it unchanged
    ''' into each row's s_lokasi cell.
    ''' </summary>
    Dim sync_data As String
    Dim arr_sync_data() As String
    Dim s_lokasi As String = ""
    Dim s_value As String = ""

    Private Sub JualForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The current store's id decides which destination radio button is disabled below, so a
        ' transfer cannot target the store itself.
        idToko = Periode.Company.idToko
        MulaiTransaksi()


        ' The button text is later saved as TJual.FUserId.
        UserPeriodeBtn.Text = LoginName

        If idToko = 1 Then
            Radio1.Enabled = False
        ElseIf idToko = 2 Then
            Radio2.Enabled = False
        Else
            Radio3.Enabled = False
        End If
        DataGridStok()
        ' This runs after MulaiTransaksi, so the customer box ends up holding the active user's
        ' name rather than a customer.
        CustomerNotaTXT.Text = MDI.UserAktif.Text
    End Sub
    ''' <summary>
    ''' Builds one DGStok column per location token. For example, sync_data "1 2 3" looks up the
    ''' aliases of stok1, stok2 and stok3, adds columns cstok1 to cstok3 headed by those aliases,
    ''' and sets jumlahGudang to 2.
    ''' </summary>
    Private Sub DataGridStok()
        Dim Row As DataRow

        Row = MySqlHelper.ExecuteDataRow(Transaksi.ConString, "select sync_data from company")
        ' Takes the first column of the first row of company; the value must not be null for the
        ' Split below.
        sync_data = Row(0)
        arr_sync_data = sync_data.Split(" ")

        For Each s1 As String In arr_sync_data
            Dim st As String = String.Format("stok{0}", s1)
            Dim alias1 As Object = MySqlHelper.ExecuteScalar(Transaksi.ConString, "select alias from stok_alias where stok=@stok", New MySqlParameter("@stok", st))
            ' A token whose stok_alias row has a null alias gets no column.
            If Not IsDBNull(alias1) Then
                DGStok.Columns.Add(String.Format("c{0}", st), alias1)

            End If
        Next
        jumlahGudang = arr_sync_data.Count - 1

        ' DGStok holds a single row. Each column is the quantity for one location, starting at 0.
        DGStok.Rows.Add()
        For j As Integer = 0 To jumlahGudang
            DGStok(j, 0).Value = 0.0
        Next

    End Sub
    ''' <summary>
    ''' Adds each non-null first-column value of FSupData to the customer autocomplete list. The
    ''' list is not cleared first, so every MulaiTransaksi call appends the values again.
    ''' </summary>
    Private Sub LoadCustomer()
        For r As Integer = 0 To Transaksi.FSupData.Rows.Count - 1
            If Not IsDBNull(Transaksi.FSupData.Rows(r)(0)) Then CustomerNotaTXT.AutoCompleteCustomSource.Add(Transaksi.FSupData.Rows(r)(0))
        Next
    End Sub
    ''' <summary>
    ''' F3 opens the item search and F6 runs the same save path as the save button.
    ''' </summary>
    Private Sub JualForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F3 Then CariBarang.ShowDialog()
        If e.KeyCode = Keys.F6 Then PembelianBtn.PerformClick()
    End Sub
    ''fungsi**''
    Private Sub barangkosong()
        KodeBarangTXT.Text = ""
        NamaBarangTXT.Text = ""
        StokTXT.Text = CStr(0)
        QtyTxt.Text = CStr(1)
        KodeBarangTXT.Focus()
    End Sub

    Private Sub hitungTotal()
        Dim Subtotal As Decimal
        Dim i As Integer
        Subtotal = 0
        If DGV.Rows.Count > 0 Then
            For i = 0 To DGV.Rows.Count - 1
                ' Column 7 holds the row amount.
                Subtotal = Subtotal + CurrToNum(DGV.Rows(i).Cells(7).Value)
            Next
        End If

    End Sub
    Private Sub HitungBayar()
        On Error Resume Next


    End Sub
    ''' <summary>
    ''' Appends one DGV row with cells in the order number, code, name, unit, qty, price, discount,
    ''' amount, buy price, destination, location list and per-location quantities. SimpanMutasi and
    ''' ItemsToBePrinted read these cells by position.
    ''' </summary>
    Private Sub AddItem()
        Dim noUrut As Integer = DGV.Rows.Count + 1
        Dim KodeBarang As String = KodeBarangTXT.Text
        Dim Nama As String = NamaBarangTXT.Text
        Dim Satuan As String = SatuanTxt.Text
        ' Harga is an Integer, so the buy price text is converted to a whole number.
        Dim Qty As Double = QtyTxt.Text
        Dim Harga As Integer = HargaBeliTxt.Text
        Dim Disc As Integer = 0
        ' The amount uses the quantity typed in QtyTxt, because Qty is replaced further down.
        Dim JumlahUang As Integer = Harga * Qty
        s_lokasi = sync_data
        s_value = ""
        ' The row's quantity becomes the sum of the DGStok cells. s_value lists those cells in
        ' location order with a trailing space, for example "2 0 3 " for a total of 5, lining up
        ' with the tokens in s_lokasi.
        Qty = 0.0
        For i As Integer = 0 To jumlahGudang
            s_value &= DGStok(i, 0).Value & " "
            Qty += DGStok(i, 0).Value
        Next
        DGV.Rows.Add({CStr(noUrut), KodeBarang, Nama, Satuan, CStr(Qty), NumToCurr(Harga), CStr(Disc), NumToCurr(JumlahUang), HargaBeliTxt.Text, lokasi, s_lokasi, s_value})
        DGV.FirstDisplayedScrollingRowIndex = DGV.Rows.Count - 1

        ' Clears the per-location quantities so the next item starts at zero.
        For i As Integer = 0 To jumlahGudang
            DGStok(i, 0).Value = 0.0
        Next

    End Sub
    Private Sub PotonganTxt_TextChanged(sender As Object, e As EventArgs)
        HitungBayar()
    End Sub

    Private Sub BiayaKirimTxt_TextChanged(sender As Object, e As EventArgs)
        HitungBayar()
    End Sub

    ''' <summary>
    ''' Column 6 holds a discount percentage. The amount is price × qty less that percent: price
    ''' 1000, qty 3 and discount 10 give 3000 − 300 = 2700, written to column 7.
    ''' </summary>
    Private Sub DGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        ' A conversion error on a bad cell value moves on to the next statement instead of
        ' throwing.
        On Error Resume Next
        If e.ColumnIndex = 6 Then
            Dim Diskon As Decimal = DGV.Rows(e.RowIndex).Cells(6).Value / 100
            Dim Harga As Integer = DGV.Rows(e.RowIndex).Cells(5).Value
            Dim Qty As Integer = DGV.Rows(e.RowIndex).Cells(4).Value
            Dim JumlahUang As Decimal
            JumlahUang = (Harga * Qty) - (Qty * Harga * Diskon)
            DGV.Rows(e.RowIndex).Cells(7).Value = JumlahUang
            hitungTotal()
        End If
    End Sub

    ''' <summary>
    ''' Gets a new note number from KunciTransaksi(4), refreshes the customer autocomplete list and
    ''' empties the item grid. It runs at load and after each save.
    ''' </summary>
    Public Sub MulaiTransaksi()
        NomerNotaTxt.Text = Transaksi.KunciTransaksi(4)
        LoadCustomer()
        KeteranganNotaTXT.Text = ""
        DGV.Rows.Clear()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CustomerNotaTXT.Text = ""
        CustomerNotaTXT.Focus()
        KeteranganNotaTXT.Text = ""
        DGV.Rows.Clear()
    End Sub

    Private Sub PembelianBtn_Click(sender As Object, e As EventArgs) Handles PembelianBtn.Click
        ' Saving only happens when the grid has rows and the user confirms. The form is reset even
        ' if SimpanMutasi exits early.
        If DGV.RowCount > 0 Then
            Dim response As DialogResult

            response = MessageBox.Show("Simpan Data Mutasi", "Kofirmasi Mutasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If response = DialogResult.Yes Then
                SimpanMutasi()
                MulaiTransaksi()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The header must be filled in before NewTrans(4); each detail field must be set before its
    ''' InsertItemMutasi call.
    ''' </summary>
    Private Sub SimpanMutasi()
        TJual.FKunciTran = NomerNotaTxt.Text
        ' The date is stored as yyyy-MM-dd text. The period, shipping, bill and discount fields
        ' are zero because a transfer has no payment.
        TJual.FTglTran = TanggalNotaDT.Value.ToString("yyyy-MM-dd")
        TJual.FCustomer = CustomerNotaTXT.Text
        TJual.FKeterangan = KeteranganNotaTXT.Text
        TJual.FNoPeriode = 0
        TJual.FUserId = UserPeriodeBtn.Text
        TJual.FModeTransaksi = ModeTransaksi.Mutasi
        TJual.FBiayaKirim = 0.0
        TJual.FTagihanNota = 0.0
        TJual.FPotongan = 0.0
        TJual.Lokasi = lokasi

        TJual.NewTrans(4)

        With DGV
            For i As Integer = 0 To .RowCount - 1
                ' Rows whose quantity cell is empty text are skipped.
                If .Rows(i).Cells(4).Value <> "" Then
                    ' s_value and S_Lokasi pass the row's per-location quantities and their
                    ' matching location list.
                    TJual.s_value = .Item("c_value", i).Value
                    TJual.S_Lokasi = .Item("c_lokasi", i).Value
                    TJual.DFNoUrut = .Rows(i).Cells(0).Value
                    TJual.DFKodeBrg = .Rows(i).Cells(1).Value
                    TJual.DFQty = .Rows(i).Cells(4).Value
                    ' The sale price is saved as 0, and the buy price comes from column 8.
                    TJual.DFharga = 0
                    TJual.DFDiskon = .Rows(i).Cells(6).Value
                    TJual.DFDiskon1 = 0
                    TJual.DFJumlah = .Rows(i).Cells(7).Value
                    TJual.DFHargaBeli = .Rows(i).Cells(8).Value
                    TJual.InsertItemMutasi("")
                End If
            Next
            Dim berhasil As Boolean
            ' When EksporMutasi returns False, Exit Sub skips the print prompt, the focus change
            ' and the DGStok reset below.
            berhasil = TJual.EksporMutasi(TJual.FKunciTran)
            If Not berhasil Then
                MessageBox.Show("Ada Masalah dengan Folder Sync Online, Cek Konfigurasi", "Folder Sync Tidak Sesuai", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                Dim response As DialogResult

                response = MessageBox.Show("Langsung Cetak Bukti Mutasi", "Cetak Mutasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If response = DialogResult.Yes Then
                    DoPrint("Grosir", 1)
                End If
            End If
        End With
        CustomerNotaTXT.Focus()
        Try
            ' Every location cell is cleared.
            For j As Integer = 0 To jumlahGudang
                DGStok(j, 0).Value = 0
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim response As DialogResult
        response = MessageBox.Show("Tutup Form Pebuatan Surat Mutasi", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Dispose closes the form once the user confirms.
        If response = DialogResult.Yes Then Me.Dispose()
    End Sub
    ''' <summary>
    ''' Any close, including the window's close box, asks first; answering No sets e.Cancel to keep
    ''' the form open.
    ''' </summary>
    Private Sub BeliForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim response As DialogResult
        response = MessageBox.Show("Tutup Form Pembelian", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If response = DialogResult.Yes Then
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

    Private Sub Radio1_CheckedChanged(sender As Object, e As EventArgs) Handles Radio1.CheckedChanged
        If Radio1.Checked = True Then
            ' Radio1 targets location 1. The value is stored as text in a String field.
            lokasi = 1
        End If
    End Sub

    Private Sub Radio2_CheckedChanged(sender As Object, e As EventArgs) Handles Radio2.CheckedChanged
        If Radio2.Checked = True Then
            lokasi = 2
        End If

    End Sub

    Private Sub Radio3_CheckedChanged(sender As Object, e As EventArgs) Handles Radio3.CheckedChanged
        If Radio3.Checked = True Then
            lokasi = 3
        End If

    End Sub
    ''' <summary>
    ''' Only the "Grosir" type builds a slip; any other value sends an empty file. PrintHeader
    ''' assigns TextToPrint rather than appending to it, so it must run first, before the item and
    ''' footer parts are added.
    ''' </summary>
    Public Sub DoPrint(ByVal Tipe As String, ByVal Jenis As Integer)
        Dim RawPrinter As New RawPrint.Printer
        Dim FileTmp As String

        If Tipe = "Grosir" Then
            TextToPrint = ""
            PrintHeader()
            ItemsToBePrinted()
            PrintFooter()
            TextToPrint += vbNewLine
            TextToPrint += vbNewLine
            TextToPrint += vbNewLine
            TextToPrint &= mstrFullCutCode

            For i As Integer = 1 To 1
                ' The file name is built from Now.Ticks, so each print gets its own name in the
                ' Temp folder under the startup path. In the "Grosir" branch the file is deleted
                ' after it is sent.
                FileTmp = Application.StartupPath & "\Temp\" & Now.Ticks & ".prn"
                System.IO.File.WriteAllText(FileTmp, TextToPrint)
                RawPrinter.PrintRawFile(TJual.FPrinterEcer, FileTmp, False)
                System.IO.File.Delete(FileTmp)
            Next
        Else
            TextToPrint = ""
            FileTmp = Application.StartupPath & "\Temp\" & Now.Ticks & ".prn"
            System.IO.File.WriteAllText(FileTmp, TextToPrint)
            RawPrinter.PrintRawFile(TJual.FPrinterEcer, FileTmp, False)
        End If

    End Sub
    ''' <summary>
    ''' Pressing Enter on any of the three radios moves to the code box.
    ''' </summary>
    Private Sub Radio1_KeyDown(sender As Object, e As KeyEventArgs) Handles Radio2.KeyDown, Radio3.KeyDown, Radio1.KeyDown
        If e.KeyCode = Keys.Enter Then
            KodeBarangTXT.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter adds the item only when a code is present, then clears the entry fields.
    ''' </summary>
    Private Sub QtyTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles QtyTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If KodeBarangTXT.TextLength > 0 And KodeBarangTXT.Text <> "" Then
                AddItem()
                hitungTotal()
                barangkosong()
            End If
        End If
    End Sub

    Private Sub KodeBarangTXT_KeyDown(sender As Object, e As KeyEventArgs) Handles KodeBarangTXT.KeyDown
        ' A destination must be chosen before any code is looked up; otherwise the user is sent to
        ' Radio2.
        If Radio1.Checked Or Radio2.Checked Or Radio3.Checked Then

            If e.KeyCode = Keys.Enter Then
                If KodeBarangTXT.Text <> "" Then
                    ' Looks the code up for the current store. On a match the fields are filled
                    ' and focus moves to the first DGStok cell, where per-location quantities are
                    ' typed.
                    MasterBrg.Cari(KodeBarangTXT.Text, idToko)

                    If MasterBrg.CariKetemu Then
                        ' The name box shows the name and group joined by a comma.
                        NamaBarangTXT.Text = MasterBrg.FNamaBarang & "," & MasterBrg.FKelompok
                        StokTXT.Text = MasterBrg.FStok
                        EcerTxt.Text = MasterBrg.FHargaJual
                        P2Txt.Text = MasterBrg.FHargajual2
                        P1Txt.Text = MasterBrg.FHargajual1
                        DiskonTxt.Text = MasterBrg.FDiskon1
                        HargaBeliTxt.Text = MasterBrg.FHargaBeli
                        SatuanTxt.Text = MasterBrg.FSatuan
                        DGStok.Focus()
                        DGStok.CurrentCell = DGStok(0, 0)

                    Else
                        MessageBox.Show("Kode Barang Tidak DiTemukan Gunakan [F3]", "Kode Barang Tidak ada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        KodeBarangTXT.Text = ""
                        KodeBarangTXT.Focus()
                    End If
                Else
                    ' Pressing Enter on an empty code opens the search dialog.
                    CariBarang.ShowDialog()
                End If

            End If
        Else
            MessageBox.Show("Lokasi Tujuan Harap Di Tentukan Terlebih Dahulu", "Cek Lokasi Tujuan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Radio2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Keeps QtyTxt equal to the sum of the location cells. A cell that cannot be converted to a
    ''' number throws, and the catch sets the total to 0.
    ''' </summary>
    Private Sub DGStok_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGStok.CellValueChanged
        Dim TotalRow As Double

        Try
            For row As Integer = 0 To jumlahGudang
                TotalRow += DGStok(row, 0).Value
            Next
        Catch ex As Exception
            TotalRow = 0
        End Try
        QtyTxt.DoubleValue = TotalRow

    End Sub

    Private Sub DGStok_KeyDown(sender As Object, e As KeyEventArgs) Handles DGStok.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim intCol As Integer = DGStok.CurrentCell.ColumnIndex
            ' Enter on the last location column moves to the quantity box.
            If intCol = jumlahGudang Then
                QtyTxt.Focus()
            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' Starts the slip by overwriting TextToPrint with a control sequence. It then adds the centred
    ''' company name, address and phone, the note number with date, the user with destination label,
    ''' and the column headings.
    ''' </summary>
    Public Sub PrintHeader()
        Dim NoNota As String = NomerNotaTxt.Text
        ' The time parts are not zero-padded, so 9:05:03 prints as 9:5:3.
        Dim Tgl As String = TanggalNotaDT.Value.ToString("dd-MM-yyyy H:m:s")
        Dim Customer As String = CustomerNotaTXT.Text
        Dim Teks As String
        Dim st_lokasi As String
        ' The destination label follows the radios in order, and no checked radio falls through to
        ' "Gudang".
        If Radio1.Checked Then
            st_lokasi = "Toko"
        ElseIf Radio2.Checked Then
            st_lokasi = "Rumah"
        Else
            st_lokasi = "Gudang"
        End If


        ''header''
        TextToPrint = Chr(27) & Chr(0) & Chr(27) & Chr(120) & Chr(0) & Chr(27) & Chr(27) & Chr(0) & Chr(15) & Chr(27) & Chr(36) & Chr(32) & Chr(1) & vbNewLine
        Teks = TJual.Company.nama.ToUpper()
        Dim leng As Integer = Teks.Length
        ' This centres text in 37 columns. (37 - leng) / 2 is rounded to an integer, so 8.5
        ' becomes 8. A line longer than 37 characters gets no padding.
        Dim Spasi As String = New String(" ", Math.Max(0, (37 - leng) / 2))
        TextToPrint += Spasi & Teks & vbNewLine
        Teks = TJual.Company.alamat
        leng = Teks.Length
        Dim Spasi2 As String = New String(" ", Math.Max(0, (37 - leng) / 2))
        TextToPrint += Spasi2 & Teks & vbNewLine
        Teks = "Telp " & TJual.Company.telp
        leng = Teks.Length
        Dim Spasi1 As String = New String(" ", Math.Max(0, (37 - leng) / 2))
        TextToPrint += Spasi1 & Teks
        TextToPrint += Chr(27) & Chr(0) & Chr(27) & Chr(120) & Chr(0) & Chr(27) & Chr(27) & Chr(0) & Chr(15) & Chr(27) & Chr(36) & Chr(32) & Chr(1) & vbNewLine
        Teks = "--------------------------------------------------------"
        leng = Teks.Length
        TextToPrint += Teks & vbNewLine

        Teks = "No.Nota Mutasi : " & NoNota & "/" & Tgl
        leng = Teks.Length
        Dim Spasi5 As String = New String(" ", 5)
        TextToPrint += Teks & vbNewLine

        ' The "Kasir" line prints the customer box text, which Load fills with the active user.
        Teks = "Kasir          : " & Customer & "/" & st_lokasi
        leng = Teks.Length
        Dim Spasi7 As String = New String(" ", 5)
        TextToPrint += Teks & vbNewLine

        Teks = "---------------------------------------------------------"
        leng = Teks.Length
        Dim Spasi8 As String = New String(" ", (panjang - leng) / 2)
        TextToPrint += Teks & vbNewLine

        Dim ab As String = New String(" ", 10)
        Dim ac As String = New String(" ", 3)

        TextToPrint += "No.  Kode            Nama Barang" & ab & " Satuan" & ac & " Qty " & vbNewLine

        Teks = "---------------------------------------------------------"
        leng = Teks.Length
        TextToPrint += Teks & vbNewLine
    End Sub

    Private Sub QtyTxt_TextChanged(sender As Object, e As EventArgs) Handles QtyTxt.TextChanged

    End Sub

    ''' <summary>
    ''' Builds one fixed-width line per DGV row: a number right-aligned to 3 characters plus a dot,
    ''' a space, the code padded to 15, the name cut or padded to 25, the unit right-aligned in 5,
    ''' and the qty right-aligned in 5. When every field fits, a line is 55 characters.
    ''' </summary>
    Public Sub ItemsToBePrinted()

        Dim StringToPrint As String = ""
        Dim textPrint As String = Chr(27) & Chr(109)
        Dim ItemID As String
        Dim noitem As String
        Dim ItemName As String
        Dim satuan As String
        Dim Qty As String
        With DGV
            Dim x As Integer = 0
            Dim leng As Integer = 0
            Dim ip As Integer = 0
            For x = 0 To .Rows.Count - 1

                noitem = .Rows(x).Cells(0).Value
                ItemID = .Rows(x).Cells(1).Value
                ItemName = .Rows(x).Cells(2).Value
                satuan = .Rows(x).Cells(3).Value
                Qty = .Rows(x).Cells(4).Value
                Dim Rt As String = noitem & "."
                Dim noof As String
                Try
                    ' A number longer than 3 characters makes the count negative and New String
                    ' throws. The catch then uses 3 spaces.
                    noof = New String(" ", 3 - noitem.Length)
                Catch
                    noof = New String(" ", 3)
                End Try

                Dim ItemKode As String = ItemID
                Dim IdItem As String
                Try
                    IdItem = New String(" ", 15 - ItemKode.Length)
                Catch
                    IdItem = New String(" ", 15)
                End Try
                Dim itemfix As String = ItemKode & IdItem

                ' panItem holds the length as text and is compared and subtracted numerically by
                ' implicit conversion. A 6-letter name gets 19 spaces, and a 30-letter name is cut
                ' to 25.
                Dim panItem As String = ItemName.ToString.Length
                Dim ItemNama As String = ItemName
                Dim ItemSisa As String
                If panItem > 25 Then
                    panItem = 25
                    ItemNama = Microsoft.VisualBasic.Left(ItemName, panItem)

                End If
                ItemSisa = New String(" ", 25 - panItem)
                Dim itemNamafix As String = ItemNama & ItemSisa
                Dim pansat As String = satuan.Length
                Dim panQty As String = Qty.ToString.Length
                Dim ItemStn As String
                Dim ItemQty As String

                ' A unit longer than 5 characters gets one leading space and is cut to its first
                ' 5. "PCS" becomes two spaces plus "PCS".
                If satuan.Length > 5 Then
                    ItemStn = New String(" ", 1)
                Else
                    ItemStn = New String(" ", 5 - pansat)
                End If
                Dim satFix As String = ItemStn & Trim(Microsoft.VisualBasic.Left(satuan, 5))

                ' A quantity wider than 5 characters is printed unpadded, which pushes the line
                ' past 55 characters. "12" gets 3 leading spaces.
                If Qty.ToString.Length > 5 Then
                    ItemQty = New String(" ", 0)
                Else
                    ItemQty = New String(" ", 5 - panQty)
                End If
                Dim QtyFix As String = ItemQty
                StringToPrint &= noof & Rt & " " & itemfix & itemNamafix & satFix & QtyFix & Qty & vbNewLine
                ip = StringToPrint.Length


            Next
        End With

        TextToPrint += StringToPrint
    End Sub

    ''' <summary>
    ''' Closes the slip with a rule, a control sequence and a centred note. That text is 27
    ''' characters, so (37 − 27) / 2 gives 5 leading spaces.
    ''' </summary>
    Public Sub PrintFooter()
        Dim Teks = "---------------------------------------------------------"
        Dim leng = Teks.Length
        Dim Spasi044 As String = New String(" ", (panjang - leng) / 2)
        TextToPrint += Teks & vbNewLine
        TextToPrint += Chr(27) & Chr(112) & Chr(0) & Chr(27) & Chr(120) & Chr(0) & Chr(27) & Chr(77) & Chr(27) & Chr(87) & Chr(0) & Chr(18) & Chr(27) & Chr(36) & Chr(32) & Chr(1) & vbNewLine ''garis1''

        Teks = "Barang Harap Di Cek Kembali"
        leng = Teks.Length
        Dim Spasi8 As String = New String(" ", (37 - leng) / 2)
        TextToPrint += Spasi8 & Teks & vbNewLine
    End Sub
End Class

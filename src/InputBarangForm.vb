' Provides a Windows Forms screen for maintaining item master records. A grid bound to
' BarangClass.MBTable lists the items, and picking a row loads it into the edit fields. The screen
' can also create an item with a generated code, save by insert or update, delete, and export the
' master list to XML. UpdateTxt holds the code of the item being edited, and when it is empty,
' saving inserts. The edit fields stay disabled except between BaruBtn or Button1 and a save or a
' Button2 cancel.
Imports MySql.Data.MySqlClient
Imports Syncfusion.Windows.Forms.Tools
Public Class InputBarangForm
    ''' <summary>
    ''' True from BaruBtn until a save or Button2; while it is true, clicking or pressing Enter in
    ''' the grid does not load a row over the fields being typed.
    ''' </summary>
    Dim MOdeForm As Boolean
    ''' <summary>
    ''' One shared instance: its F* properties carry values between the fields and the database in
    ''' both directions, and its MBTable is the grid's data source, so every GrabBarang call
    ''' refreshes the grid in place.
    ''' </summary>
    Private MasterBrg As New BarangClass
    Dim Hargabeli As Decimal
    Private kelompokDT As New DataTable
    Dim LoadThread As System.Threading.Thread
    Dim CustomS As New AutoCompleteStringCollection
    Private UploadData As New DataTable
    Private Sub InputBarangForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Empty filters load the full list before the table is bound to the grid.
        MasterBrg.GrabBarang("", "", "", True)
        DGV1.DataSource = MasterBrg.MBTable
        CariMasterBrgTxt.Text = ""
        DGV1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

        ''=====AutoCompleteKelompok
        Dim crd_command As New MySqlCommand("select kelompok from masterbrg group by kelompok", MasterBrg.MySqlKoneksi)
        Dim crd_tabel As New DataTable
        Dim crd_adapter As New MySqlDataAdapter(crd_command)
        crd_adapter.Fill(crd_tabel)
        AcKelompok.DataSource = crd_tabel
        AcKelompok.RefreshColumns()
        AcKelompok.SetAutoComplete(KelompokBarangTxt, AutoCompleteModes.MultiSuggestExtended)

        MOdeForm = False
    End Sub

    Private Sub KodeBarangTxt_LostFocus(sender As Object, e As EventArgs) Handles KodeBarangTxt.LostFocus
        ' The duplicate check runs only when a code was typed and no existing item is loaded,
        ' which means only for a new entry.
        If Not KodeBarangTxt.Text = "" And UpdateTxt.Text = "" Then
            If MasterBrg.KodeValid(KodeBarangTxt.Text, True) = True Then
                MessageBox.Show(String.Format("Kode Barang Sudah Digunakan :{0} Kode :{1}{2}Nama {3}", vbCr, MasterBrg.FBarangFound.kode, vbCr, MasterBrg.FBarangFound.nama), _
                               "Kode Sudah Di Gunakan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' On a clash, focus returns to the code box with its whole text selected so it can
                ' be retyped at once.
                KodeBarangTxt.Focus()
                KodeBarangTxt.SelectionStart = 0
                KodeBarangTxt.SelectionLength = KodeBarangTxt.TextLength
            End If
        End If
    End Sub

    Private Sub InputBarangForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Function keys map to buttons through PerformClick, so each shortcut follows the same
        ' path as the mouse: F1 new, F2 edit, F3 delete, F4 save, F5 reset, F6 list, Esc close.
        If e.KeyCode = Keys.F4 Then
            SimpanBtn.PerformClick()
        End If

        If e.KeyCode = Keys.Escape Then
            TutupBtn.PerformClick()
        End If

        If e.KeyCode = Keys.F2 Then
            Button1.PerformClick()
        End If

        If e.KeyCode = Keys.F1 Then
            BaruBtn.PerformClick()
        End If

        If e.KeyCode = Keys.F6 Then
            DaftarBtn.PerformClick()
        End If

        If e.KeyCode = Keys.F5 Then
            ResetBtn.PerformClick()
        End If

        If e.KeyCode = Keys.F3 Then
            HapusBtn.PerformClick()
        End If
    End Sub

    Private Sub SimpanBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpanBtn.Click

        MasterBrg.FKodeBarang = KodeBarangTxt.Text
        MasterBrg.FNamaBarang = NamaBarangTxt.Text
        MasterBrg.FKelompok = KelompokBarangTxt.Text
        MasterBrg.FSatuan = SatuanBarangTxt.Text
        ' Supplier code, stock and minimum stock are set to empty or zero on every save, including
        ' updates.
        MasterBrg.FKodeSup = ""
        MasterBrg.FStok = 0
        MasterBrg.FMinimalStok = 0
        ' Convert.ToInt32 rounds the purchase price to a whole number, with halves going to the
        ' even neighbour: 1500.5 becomes 1500 and 1501.5 becomes 1502.
        MasterBrg.FHargaBeli = Convert.ToInt32(HargaBeiBarangTxt.DecimalValue)
        MasterBrg.FHargaJual = HargaP3Dec.DecimalValue
        MasterBrg.FHargajual1 = HargaP1Dec.DecimalValue
        MasterBrg.FHargajual2 = HargaP2Dec.DecimalValue
        MasterBrg.HargaP4 = HargaP4Dec.DecimalValue
        ' An empty or non-numeric Diskon box raises InvalidCastException here, before anything
        ' is written.
        MasterBrg.FDiskon1 = CType(TextBoxDavid2.Text, Decimal)
        MasterBrg.FDiskon2 = CType(TextBoxDavid3.Text, Decimal)
        ' The date is passed as text in yyyy-MM-dd form.
        MasterBrg.FTglAwal = Now.Date.ToString("yyyy-MM-dd")
        MasterBrg.Fketerangan = KeteranganBarangTxt.Text

        ' UpdateTxt decides the path: empty inserts, and otherwise the record with that code is
        ' updated.
        If UpdateTxt.Text = "" Then
            MasterBrg.InsBarang()
            MessageBox.Show("Barang Baru Sudah Tersimpan Datanya", "Data Tersimpan", MessageBoxButtons.OK, MessageBoxIcon.Information)
            SimpanBtn.Enabled = False
            Button2.Enabled = False
            MOdeForm = False

        Else
            ' The update is keyed by UpdateTxt rather than KodeBarangTxt; the code box is
            ' read-only while editing, so the two match.
            MasterBrg.UpdateBarang(UpdateTxt.Text)
            MessageBox.Show("Barang Sudah Berhasil Update", "Data Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MOdeForm = False
            SimpanBtn.Enabled = False
            Button2.Enabled = False
        End If
        KodeBarangTxt.ReadOnly = False
        SimpanBtn.Text = "F4-Simpan"

        ' Re-running the current search after saving keeps the grid filtered as the user left it.
        MasterBrg.GrabBarang(CariMasterBrgTxt.Text, CariMasterBrgTxt.Text, CariMasterBrgTxt.Text, True)
        TidakEdit()
    End Sub

    ''' <summary>
    ''' MOdeForm is left false here, so clicking another grid row while editing loads that row into
    ''' the fields.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        BisaEdit()
        SimpanBtn.Text = "F4-Simpan Update"
        SimpanBtn.Enabled = True
        Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Also fires when Edit sets UpdateTxt, so a record is looked up twice; this handler skips P4
    ''' and the discounts, which Edit fills afterwards. Setting the text to empty does nothing here.
    ''' </summary>
    Private Sub UpdateTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTxt.TextChanged
        If UpdateTxt.Text <> "" Then
            MasterBrg.Cari(UpdateTxt.Text, "")
            KodeBarangTxt.Text = MasterBrg.FKodeBarang
            KodeBarangTxt.ReadOnly = True
            NamaBarangTxt.Text = MasterBrg.FNamaBarang
            KelompokBarangTxt.Text = MasterBrg.FKelompok
            KeteranganBarangTxt.Text = MasterBrg.Fketerangan
            SatuanBarangTxt.Text = MasterBrg.FSatuan
            HargaBeiBarangTxt.Text = MasterBrg.FHargaBeli
            HargaP1Dec.Text = MasterBrg.FHargajual1
            HargaP3Dec.Text = MasterBrg.FHargaJual
            HargaP2Dec.Text = MasterBrg.FHargajual2
        End If

    End Sub

    ''' <summary>
    ''' The order matters: Kosong clears UpdateTxt so the next save inserts, and MOdeForm is set
    ''' last to stop grid clicks from loading a row. Fields other than the code keep their previous
    ''' contents.
    ''' </summary>
    Private Sub BaruBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaruBtn.Click
        SimpanBtn.Enabled = True
        Button2.Enabled = True
        BisaEdit()
        Kosong()
        KodeBarangTxt.SelectionStart = 0
        KodeBarangTxt.SelectionLength = KodeBarangTxt.TextLength
        KodeBarangTxt.ReadOnly = False
        MOdeForm = True
    End Sub

    ''' <summary>
    ''' BisaEdit and TidakEdit list the same controls; a new input field must be added to both.
    ''' </summary>
    Private Sub BisaEdit()
        KodeBarangTxt.Enabled = True
        NamaBarangTxt.Enabled = True
        KeteranganBarangTxt.Enabled = True
        SatuanBarangTxt.Enabled = True
        HargaBeiBarangTxt.Enabled = True
        HargaP3Dec.Enabled = True
        HargaP2Dec.Enabled = True
        HargaP1Dec.Enabled = True
        HargaP4Dec.Enabled = True
        KelompokBarangTxt.Enabled = True
        TextBoxDavid2.Enabled = True
        TextBoxDavid3.Enabled = True
    End Sub

    Private Sub TidakEdit()
        KodeBarangTxt.Enabled = False
        NamaBarangTxt.Enabled = False
        KeteranganBarangTxt.Enabled = False
        SatuanBarangTxt.Enabled = False
        HargaBeiBarangTxt.Enabled = False
        HargaP3Dec.Enabled = False
        HargaP2Dec.Enabled = False
        HargaP1Dec.Enabled = False
        HargaP4Dec.Enabled = False
        KelompokBarangTxt.Enabled = False
        TextBoxDavid2.Enabled = False
        TextBoxDavid3.Enabled = False
    End Sub

    Private Sub Kosong()
        ' KodeMax fills KodeBrgBaru with the next code, which becomes the proposed code for the
        ' new item.
        MasterBrg.KodeMax()
        KodeBarangTxt.Text = MasterBrg.KodeBrgBaru.KodeBrgNew
        UpdateTxt.Text = ""
        KodeBarangTxt.Focus()
    End Sub

    Private Sub Edit(ByVal Index As Integer)
        ' With On Error Resume Next, a failing line is skipped and the next one runs, so a bad
        ' cell value or conversion leaves some fields stale without any message.
        On Error Resume Next
        ' The item is looked up by the value in the grid's first column.
        MasterBrg.Cari(DGV1.Rows(Index).Cells(0).Value, "")
        If MasterBrg.CariKetemu = True Then
            UpdateTxt.Text = MasterBrg.FKodeBarang
            KodeBarangTxt.Text = MasterBrg.FKodeBarang
            NamaBarangTxt.Text = MasterBrg.FNamaBarang
            KelompokBarangTxt.Text = MasterBrg.FKelompok
            KeteranganBarangTxt.Text = MasterBrg.Fketerangan
            SatuanBarangTxt.Text = MasterBrg.FSatuan
            HargaBeiBarangTxt.Text = MasterBrg.FHargaBeli
            HargaP1Dec.Text = MasterBrg.FHargajual1
            HargaP3Dec.Text = MasterBrg.FHargaJual
            HargaP2Dec.Text = MasterBrg.FHargajual2
            HargaP4Dec.DecimalValue = MasterBrg.HargaP4
            TextBoxDavid2.Text = MasterBrg.FDiskon1
            TextBoxDavid3.Text = MasterBrg.FDiskon2
        End If
    End Sub

    Private Sub KeteranganBarangTxt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' SendKeys sends Tab, so Enter moves focus to the next control in tab order; the price
            ' boxes below use the same pattern.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub TutupBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TutupBtn.Click
        If MessageBox.Show("Tutup Master Barang", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then Me.Close()
    End Sub

    Private Sub CariMasterBrgTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CariMasterBrgTxt.TextChanged
        ' Runs on every keystroke, passing the typed text as all three filters.
        MasterBrg.GrabBarang(CariMasterBrgTxt.Text, CariMasterBrgTxt.Text, CariMasterBrgTxt.Text, False)
    End Sub

    ''' <summary>
    ''' Cancel only locks the fields and resets the save button; typed values stay on screen until
    ''' another row is loaded.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MOdeForm = False
        TidakEdit()
        DGV1.Focus()
        SimpanBtn.Enabled = False
        SimpanBtn.Text = "F4-Simpan"
        Button2.Enabled = False
    End Sub

    Private Sub HapusBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HapusBtn.Click
        If MessageBox.Show("Apakah Anda Akan Menghapus Barang", "Konfirmasi Hapus", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' The delete uses the code currently shown; a False result is reported as the item
            ' having sales transactions, and the fields are not cleared either way.
            If MasterBrg.HapusBrg(KodeBarangTxt.Text) = False Then
                MessageBox.Show("Kode Barang Tidak Dapat DiHapus Karena Sudah Ada Transaksi Penjualan", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                MessageBox.Show("Barang Sudah Terhapus", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                MasterBrg.GrabBarang(CariMasterBrgTxt.Text, CariMasterBrgTxt.Text, CariMasterBrgTxt.Text, True)
                DGV1.Focus()
            End If


        End If
    End Sub


    Private Sub HargaBeiBarangTxt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HargaBeiBarangTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub HargaJuaP1Txt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HargaP1Dec.TextChanged

    End Sub

    Private Sub HargaJuaP1Txt1_KeyDown(sender As Object, e As KeyEventArgs) Handles HargaP1Dec.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub


    Private Sub HargaJualP2Txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HargaP2Dec.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub HargaJualEcerTxt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HargaP4Dec.KeyDown, HargaP3Dec.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub DaftarBtn_Click(sender As Object, e As EventArgs) Handles DaftarBtn.Click
        MasterBrgView.ShowDialog()
    End Sub

    Private Sub ResetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBtn.Click
        ' Clears the main fields but keeps the code, P4 and both discounts.
        NamaBarangTxt.Text = ""
        KeteranganBarangTxt.Text = ""
        SatuanBarangTxt.Text = ""
        HargaBeiBarangTxt.Text = 0
        HargaP3Dec.Text = 0
        HargaP2Dec.Text = 0
        HargaP1Dec.Text = 0
        KelompokBarangTxt.Text = ""
        NamaBarangTxt.Focus()
    End Sub


    Private Sub UploadBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadBtn.Click
        Dim Ds As New raltetroDS
        ' PrepareUploadMaster must run first, because UploadBarang is read right after it.
        MasterBrg.Upload.PrepareUploadMaster()
        UploadData = MasterBrg.Upload.UploadBarang
        ' Merging into the typed table makes the XML follow the raltetroDS schema. Columns are
        ' matched by name.
        Ds.Tables("MasterBrg").Merge(UploadData)
        ' The name is built from Folder, a backslash, idToko, "master_", the current tick count
        ' and ".xml"; for idToko "T01" it ends in "\T01master_<ticks>.xml", and the ticks keep
        ' names from repeating between clicks.
        Dim FileN As String = MasterBrg.Upload.Folder + String.Format("\{0}master_", MasterBrg.Company.idToko) + Now.Ticks.ToString + ".xml"
        Ds.WriteXml(FileN)
        MessageBox.Show(FileN + " Data Master Barang Terbaru Telah Di Upload", "Upload", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub CariMasterBrgTxt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CariMasterBrgTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the search box moves focus to the grid so the arrow keys and Enter can pick
            ' a result.
            DGV1.Focus()
        End If
    End Sub

    Private Sub DGV1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        If Not MOdeForm = True Then
            Edit(DGV1.CurrentRow.Index)
        End If
    End Sub

    Private Sub DGV1_KeyDown(sender As Object, e As KeyEventArgs) Handles DGV1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Setting the current cell to itself and marking the key handled keeps the grid from
            ' moving down a row on Enter, so Edit loads the row the user was on.
            Dim ss As Integer = DGV1.CurrentCell.RowIndex
            Dim ii As Integer = DGV1.CurrentCell.ColumnIndex
            DGV1.CurrentCell = DGV1(ii, ss)
            e.Handled = True
            If Not MOdeForm = True Then
                Edit(DGV1.CurrentRow.Index)
            End If
        End If
    End Sub

    Private Sub HargaJualP2Txt_TextChanged(sender As Object, e As EventArgs) Handles HargaP2Dec.TextChanged

    End Sub

    Private Sub HargaJualEcerTxt_TextChanged(sender As Object, e As EventArgs) Handles HargaP3Dec.TextChanged

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

    End Sub

    Private Sub DGV1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGV1.CellFormatting
        ' Numeric values outside the first column are right-aligned and shown with group
        ' separators and no decimals, so 12500.75 shows as 12,501 under an English culture; the
        ' first column keeps its raw value.
        If IsNumeric(e.Value) = True Then
            If e.ColumnIndex > 0 Then
                e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                e.CellStyle.Format = "N0"
            End If
        End If
    End Sub
End Class

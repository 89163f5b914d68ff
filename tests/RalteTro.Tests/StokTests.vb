Imports System.IO
Imports System.Reflection

''' <summary>
''' The item master, the stock reports and corrections, and the barcode labels, driven through their forms.
''' Every row made here has a code, customer or reference starting with I7.
''' </summary>
Public Class StokTests
    Inherits DbTest

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts without I7 items, notes or
    ''' card rows.
    ''' </summary>
    Sub New()
        Db.Exec("delete from masterbrg where kodebrg like 'I7-%'; delete from detailnota where kodebrg like 'I7-%';
                 delete from nota where kunci like 'I7%'; delete from kartustok1 where kodebrg like 'I7-%';
                 delete from kartustok2 where kodebrg like 'I7-%'")
    End Sub

    ''' <summary>
    ''' Each item goes into group I7GRUP with retail price 1,500; stock and number default to 0.
    ''' </summary>
    Private Shared Sub Item(kode As String, Optional stok1 As Double = 0, Optional nobrg As Integer = 0)
        Db.Exec($"insert into masterbrg (kodebrg,namabrg,kelompok,satuan,stok1,nobrg,hargajualp4) values ('{kode}','NAMA {kode}','I7GRUP','PCS',{stok1},{nobrg},1500)")
    End Sub

    ' Card rows of location 1 as (masuk, keluar); every saldo starts wrong so that a rebuild shows.
    Private Shared Sub Card(kode As String, ParamArray moves As Double())
        ' The opening row is always written first, so a call with no moves leaves a card of one
        ' row.
        Db.Exec($"insert into kartustok1 (kodebrg,noreferensi,saldo) values ('{kode}','SALDOAWAL',99)")
        ' Each pair becomes one 'I7' row: Card(k, 5, 0, 0, 8) adds 5 in, then 8 out.
        For i = 0 To moves.Length - 1 Step 2
            Db.Exec($"insert into kartustok1 (kodebrg,noreferensi,masuk,keluar,saldo) values ('{kode}','I7',{moves(i)},{moves(i + 1)},99)")
        Next
    End Sub

    ''' <summary>
    ''' Rows are read in id order, so the balances come back in booking order; no rows give an empty
    ''' string.
    ''' </summary>
    Private Shared Function Saldos(kode As String, Optional lokasi As Integer = 1) As String
        Dim dt As New DataTable
        ' lokasi picks the card table, for example 2 for kartustok2.
        dt.Load(MySqlHelper.ExecuteReader(varConString, $"select saldo from kartustok{lokasi} where kodebrg='{kode}' order by id"))
        Return String.Join(",", dt.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(0)).ToString()))
    End Function

    ' Like Ui.Run, but a question is answered Yes; what was said goes into seen as it is said.
    Private Shared Function Yes(action As Action, Optional seen As List(Of String) = Nothing) As List(Of String)
        seen = If(seen, New List(Of String))
        ' A form timer ticks only while messages are pumped, which includes the loop of a modal
        ' box that action is waiting on, so each box is answered from inside that loop.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                ' The open forms are copied first, because answering a box closes it and changes
                ' the collection.
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name <> "MessageBoxForm" Then Continue For
                    ' The box text sits in a non-public field; when the field is missing, the text
                    ' is recorded as empty.
                    Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    seen.Add(f.Text & ": " & CStr(text?.GetValue(f)))
                    Dim b = f.Controls.OfType(Of Button).FirstOrDefault(Function(x) x.Text.Replace("&", "") = "Yes")
                    ' A box without a Yes button is simply closed.
                    If b IsNot Nothing Then b.PerformClick() Else f.Close()
                Next
            End Sub
        t.Start()
        Try
            ' The timer is stopped even when action throws, so no later test is answered by it.
            action()
        Finally
            t.Stop()
        End Try
        Return seen
    End Function

    ' Lets the form's own timers and awaited work run until done is true.
    Private Shared Sub Pump(done As Func(Of Boolean))
        ' After 20 seconds the wait gives up without failing; the assert after it reports the
        ' result.
        Dim until = Now.AddSeconds(20)
        While Not done() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Shared Function ReportRows(viewer As Microsoft.Reporting.WinForms.ReportViewer) As DataTable
        ' The first data source is taken to hold a DataTable; any other value fails the
        ' conversion.
        Return viewer.LocalReport.DataSources(0).Value
    End Function

    Private Shared Sub Click(grid As DataGridView, row As Integer)
        ' OnCellClick is protected; the click is on column 0 of the given row.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    <Fact>
    Sub ItemMaster_F1TakesTheNextNumber_F4SavesEveryField()
        ' I7-TOP is given the highest nobrg plus 5, so the next code has to follow it.
        Item("I7-TOP", nobrg:=CInt(Db.Scalar("select ifnull(max(nobrg),0) from masterbrg")) + 5)
        Dim f As New InputBarangForm
        f.Show()
        f.BaruBtn.PerformClick()
        Dim nobrg = CInt(Db.Scalar("select nobrg from masterbrg where kodebrg='I7-TOP'")) + 1
        ' Worked number: with nobrg 120, the new code is 121 padded to seven digits, "0000121".
        Assert.Equal(Right("0000000" & nobrg, 7), f.KodeBarangTxt.Text)
        f.KodeBarangTxt.Text = "I7-TOP"
        ' Losing focus runs the duplicate-code check; the existing I7-TOP code is refused.
        Dim taken = Ui.Run(Sub() GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).
                                     Invoke(f.KodeBarangTxt, {EventArgs.Empty}))
        Assert.Contains(taken, Function(s) s.StartsWith("Kode Sudah Di Gunakan"))

        f.KodeBarangTxt.Text = "I7-BARU"
        f.NamaBarangTxt.Text = "SABUN I7"
        f.KelompokBarangTxt.Text = "SABUN"
        f.SatuanBarangTxt.Text = "PCS"
        ' Numbers are put straight into Text and converted to strings.
        f.HargaBeiBarangTxt.Text = 8000
        f.HargaP1Dec.Text = 11000
        f.HargaP2Dec.Text = 10500
        f.HargaP3Dec.Text = 10000
        f.HargaP4Dec.Text = 12000
        ' TextBoxDavid2 and TextBoxDavid3 are saved as diskon1 and diskon2.
        f.TextBoxDavid2.Text = "5"
        f.TextBoxDavid3.Text = "2"
        Dim said = Ui.Run(Sub() f.SimpanBtn.PerformClick())
        f.Dispose()

        Assert.Contains(said, Function(s) s.StartsWith("Data Tersimpan"))
        Dim r = MySqlHelper.ExecuteDataRow(varConString, "select * from masterbrg where kodebrg='I7-BARU'")
        Assert.Equal({"SABUN I7", "SABUN", "PCS"}, {r("namabrg"), r("kelompok"), r("satuan")})
        ' HargaP3Dec is saved to hargajual, and the item keeps the number shown on F1.
        Assert.Equal({8000D, 11000D, 10500D, 10000D, 12000D, 5D, 2D, CDec(nobrg)},
                     {CDec(r("hargabeli")), r("hargajualp1"), r("hargajualp2"), r("hargajual"), r("hargajualp4"), r("diskon1"), r("diskon2"), CDec(r("nobrg"))})
    End Sub

    <Fact>
    Sub KodeMax_OnAnEmptyMaster_GivesTheFirstCode()
        ' The master is copied aside and emptied; the Finally restores it even when the assert
        ' fails.
        Db.Exec("drop table if exists i7_keep; create table i7_keep as select * from masterbrg; delete from masterbrg")
        Try
            Dim b As New BarangClass
            b.KodeMax()
            Assert.Equal("0000001", b.KodeBrgBaru.KodeBrgNew)
        Finally
            Db.Exec("insert into masterbrg select * from i7_keep; drop table i7_keep")
        End Try
    End Sub

    <Fact>
    Sub ItemMaster_RowClickF2F4_UpdatesTheItem()
        Item("I7-EDIT")
        Dim f As New InputBarangForm
        f.Show()
        f.CariMasterBrgTxt.Text = "I7-EDIT"
        ' The search filters DGV1 to the one item, and clicking its row loads its fields.
        Click(f.DGV1, 0)
        Assert.Equal("NAMA I7-EDIT", f.NamaBarangTxt.Text)
        ' Button1 switches to edit, so saving updates the item instead of inserting it.
        f.Button1.PerformClick()
        f.NamaBarangTxt.Text = "DIUBAH I7"
        f.TextBoxDavid3.Text = "3"
        Dim said = Ui.Run(Sub() f.SimpanBtn.PerformClick())
        f.Dispose()

        Assert.Contains(said, Function(s) s.StartsWith("Data Update"))
        Dim r = MySqlHelper.ExecuteDataRow(varConString, "select namabrg,diskon2,hargajualp4 from masterbrg where kodebrg='I7-EDIT'")
        ' hargajualp4 was not touched on the form and stays at its original 1,500.
        Assert.Equal({"DIUBAH I7", 3D, 1500D}, {r(0), r(1), r(2)})
    End Sub

    <Fact>
    Sub ItemMaster_F3_RefusesAnItemOnANote_DeletesAnother()
        Item("I7-JUAL")
        Item("I7-HAPUS")
        ' This note line makes I7-JUAL an item used on a note, so deleting it is refused.
        Db.Exec("insert into detailnota (kunci,kodebrg,qty,kodetransaksi) values ('I7.1.1','I7-JUAL',1,1)")
        Dim f As New InputBarangForm
        f.Show()
        f.KodeBarangTxt.Text = "I7-JUAL"
        ' Yes answers the delete confirmation and records every message.
        Dim refused = Yes(Sub() f.HapusBtn.PerformClick())
        f.KodeBarangTxt.Text = "I7-HAPUS"
        Dim deleted = Yes(Sub() f.HapusBtn.PerformClick())
        f.Dispose()

        Assert.Contains(refused, Function(s) s.Contains("Tidak Dapat DiHapus"))
        Assert.Contains(deleted, Function(s) s.Contains("Barang Sudah Terhapus"))
        Assert.Equal(1L, Db.Scalar("select count(*) from masterbrg where kodebrg='I7-JUAL'"))
        Assert.Equal(0L, Db.Scalar("select count(*) from masterbrg where kodebrg='I7-HAPUS'"))
    End Sub

    <Fact>
    Sub UploadData_WritesTheMasterFileIntoTheDataFolder()
        Item("I7-UPLOAD")
        ' The upload folder is read from folder_drive row 4; files already there are noted first.
        Dim folder = CStr(Db.Scalar("select path from folder_drive where idtujuan=4"))
        Dim before = Directory.GetFiles(folder, "1master_*.xml")
        Dim f As New InputBarangForm
        f.Show()
        Dim said = Ui.Run(Sub() f.UploadBtn.PerformClick())
        f.Dispose()

        ' The new file is singled out by leaving out the old ones; Single fails on none or on more
        ' than one.
        Dim written = Directory.GetFiles(folder, "1master_*.xml").Except(before).Single()
        Try
            Assert.Contains(said, Function(s) s.StartsWith("Upload"))
            Dim ds As New DataSet
            ds.ReadXml(written)
            Dim row = ds.Tables("MasterBrg").Select("kodebrg='I7-UPLOAD'").Single()
            ' The price is written to the XML as text with two decimals.
            Assert.Equal({"NAMA I7-UPLOAD", "I7GRUP", "1500.00"}, {row("namabrg"), row("kelompok"), row("hargajualp4")})
        Finally
            File.Delete(written)
        End Try
    End Sub

    <Fact>
    Sub ItemListReport_F6_ListsTheItems()
        Item("I7-DAFTAR")
        Dim f As New InputBarangForm
        f.Show()
        Dim rows As DataTable = Nothing, path = ""
        Ui.Run(Sub() f.DaftarBtn.PerformClick(),
               Sub(v)
                   ' The lambda takes the window that opens as MasterBrgView; any other window
                   ' fails the cast.
                   Dim view = CType(v, MasterBrgView)
                   path = view.ReportViewer1.LocalReport.ReportPath
                   rows = ReportRows(view.ReportViewer1)
                   view.Close()
               End Sub)
        f.Dispose()

        Assert.EndsWith("Masterbarang.rdlc", path)
        Assert.Equal("NAMA I7-DAFTAR", rows.Select("kodebrg='I7-DAFTAR'").Single()("namabrg"))
    End Sub

    <Fact>
    Sub StokMinus_ListsNegativeItems_RecalculationRebuildsTheirChains()
        ' Three negative items; I7-MIN1's moves are in 5, out 8, in 10.
        Item("I7-MIN1", -4)
        Card("I7-MIN1", 5, 0, 0, 8, 10, 0)
        Item("I7-MIN2", -9)
        Card("I7-MIN2", 0, 2)
        ' A card of one row, going out, keeps its balance.
        Item("I7-MIN3", -9)
        Card("I7-MIN3")
        Db.Exec("update kartustok1 set keluar=3 where kodebrg='I7-MIN3'")
        Dim f As New MasterBrgView With {.Text = "Stok Minus"}
        f.Show()
        ' Before the rebuild all three are listed as negative.
        Assert.Equal(3, ReportRows(f.ReportViewer1).Select("kodebrg like 'I7-MIN%'").Length)
        f.Button1.PerformClick()
        ' The list is read again after Button1, so only items still negative remain.
        Dim listed = ReportRows(f.ReportViewer1).Select("kodebrg like 'I7-MIN%'").Select(Function(r) r(0)).ToList()
        f.Close()

        ' Rebuilt from 0: +5 = 5, −8 = −3, +10 = 7; stok1 follows the last balance.
        Assert.Equal("0,5,-3,7", Saldos("I7-MIN1"))
        Assert.Equal(7.0, Db.Scalar("select stok1 from masterbrg where kodebrg='I7-MIN1'"))
        Assert.Equal("0,-2", Saldos("I7-MIN2"))
        ' One row with keluar 3 rebuilds to 0 − 3 = −3.
        Assert.Equal("-3", Saldos("I7-MIN3"))
        Assert.Equal(-3.0, Db.Scalar("select stok1 from masterbrg where kodebrg='I7-MIN3'"))
        ' I7-MIN1 ends at 7 and drops off the list.
        Assert.Equal({"I7-MIN2", "I7-MIN3"}, listed)
    End Sub

    <Fact>
    Sub KartuStok_ShowsTheCard_HitungUlangRebuildsTheChain()
        Item("I7-KARTU", 1)
        Card("I7-KARTU", 4, 0, 0, 1)
        ' The opening row also gets one going out.
        Db.Exec("update kartustok1 set keluar=1 where kodebrg='I7-KARTU' and noreferensi='SALDOAWAL'")
        Dim f As New KartuStokForm
        f.Show()
        f.FilterTxt.Text = "I7-KARTU"
        ' The grid fills after the filter text changes, so the test waits for it.
        Pump(Function() f.DataGridView1.Rows.Count > 0)
        ' Selecting the first row loads that item's card into the report.
        f.DataGridView1.CurrentCell = f.DataGridView1(0, 0)
        Dim shown = ReportRows(f.ReportViewer1)
        Dim said = Ui.Run(Sub() f.HitungUlangBtn.PerformClick())
        ' Closing asks a question, which is answered Yes.
        Yes(Sub() f.Close())

        Assert.EndsWith("Report_KartuStok.rdlc", f.ReportViewer1.LocalReport.ReportPath)
        Assert.Equal({"SALDOAWAL", "I7", "I7"}, shown.Rows.Cast(Of DataRow).Select(Function(r) r("NoReferensi")))
        Assert.Contains(said, Function(s) s.StartsWith("Hitung Ulang"))
        ' The first row's own outgoing quantity is taken off.
        Assert.Equal("-1,3,2", Saldos("I7-KARTU"))
        Assert.Equal(2.0, Db.Scalar("select stok1 from masterbrg where kodebrg='I7-KARTU'"))
    End Sub

    <Fact>
    Sub CekStok_UpdateStok_SetsStok1ToTheLastSaldo()
        Item("I7-CEK", 2)
        Card("I7-CEK", 6, 0)
        ' stok1 is 2, but the card's last balance is 6.
        Db.Exec("update kartustok1 set saldo=6 where kodebrg='I7-CEK' and masuk=6")
        Dim f As New KartuStok2
        f.Show()
        f.PeriodeBtn.PerformClick()
        Dim listed = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) CStr(r.Cells(0).Value) = "I7-CEK").Single()
        ' Column 2 shows the last balance, 6.
        Assert.Equal(6.0, listed.Cells(2).Value)
        Ui.Run(Sub() f.ButtonApply.PerformClick())
        Yes(Sub() f.Close())

        Assert.Equal(6.0, Db.Scalar("select stok1 from masterbrg where kodebrg='I7-CEK'"))
    End Sub

    ' From the menu, Tutup asks once and closes, leaving the window under it taking input.
    <Fact>
    Sub CekStok_TutupLeavesTheWindowUnderItEnabled()
        Dim main As New Form
        main.Show()
        Assert.True(Ui.ClosedAndUnderEnabled(main, Sub() RalteTro.My.MyProject.Forms.MDI.CekStokToolStripMenuItem.PerformClick(), Function(w) TryCast(w, KartuStok2)?.Button1))
        main.Dispose()
    End Sub

    <Fact>
    Sub CekSelisihStok_ListsItemsWhoseStockDiffersFromTheLastSaldo()
        Item("I7-SAMA", 0)
        Card("I7-SAMA")
        Item("I7-SELISIH", 4)
        Card("I7-SELISIH", 7, 0)
        ' I7-SAMA has stock 0 and balance 0; I7-SELISIH has stock 4 against a last balance of 7.
        Db.Exec("update kartustok1 set saldo=7 where kodebrg='I7-SELISIH' and masuk=7; update kartustok1 set saldo=0 where kodebrg='I7-SAMA'")
        Dim f As New SelisihStokForm
        f.Show()
        f.Button1.PerformClick()
        Dim rows = ReportRows(f.ReportViewer1).Select("kodebrg like 'I7-%'")
        f.Close()

        ' Only I7-SELISIH is listed, with the balance 7 in column 2 and the stock 4 in column 3.
        Assert.Equal({"I7-SELISIH", "7", "4"}, {rows.Single()(0), CStr(rows.Single()(2)), CStr(rows.Single()(3))})
    End Sub

    <Fact>
    Sub OmzetCustomer_TotalsTheSalesPerCustomer_HighestFirst()
        ' In range: KECIL 50,000 + 30,000 = 80,000 and BESAR 100,000; BESAR's second note falls on
        ' the 5th, and BELI's note is kodetransaksi 2, not a sale.
        Db.Exec("insert into nota (kunci,tgl,Customer,kodetransaksi,tagihan) values
                 ('I7.1.1','2001-02-03 10:00','I7 KECIL',1,50000),('I7.2.1','2001-02-04 22:00','I7 KECIL',1,30000),
                 ('I7.3.1','2001-02-03 11:00','I7 BESAR',1,100000),('I7.4.1','2001-02-03 12:00','I7 BELI',2,900000),
                 ('I7.5.1','2001-02-05 00:30','I7 BESAR',1,100000)")
        Dim f As New OmzetCustomer
        f.Show()
        f.AwalDT.Value = #2001-02-03#
        ' The end date takes in the whole day, since the 22:00 note on the 4th counts.
        f.AkhirDT.Value = #2001-02-04#
        f.PeriodeBtn.PerformClick()
        Dim rows = ReportRows(f.ReportViewer1).Rows.Cast(Of DataRow).Select(Function(r) r("Customer") & "=" & CLng(r("Total"))).ToList()
        Yes(Sub() f.Close())

        Assert.Equal({"I7 BESAR=100000", "I7 KECIL=80000"}, rows)
    End Sub

    <Fact>
    Sub Barcode_PrintsJmlcetakLabelsOnTheBarcodePrinter()
        Item("I7-BRC")
        Dim pdf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Files already in the PDF output folder are counted, so only the new labels are checked.
        Dim printed = If(Directory.Exists(pdf), Directory.GetFiles(pdf).Length, 0)
        Dim f As New Barcode
        f.Show()
        f.RadioButton1.Checked = True
        f.TextBox1.Text = "I7-BRC"
        ' Selecting the row loads that item into the small barcode report.
        f.DataGridView1.CurrentCell = f.DataGridView1(0, 0)
        Assert.EndsWith("Barcode_Kecil.rdlc", f.ReportViewer1.LocalReport.ReportPath)
        Assert.Equal("1500.00", CDec(ReportRows(f.ReportViewer1).Rows(0)("hargajual")).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
        ' jmlcetak is the number of labels; 2 means two printed files are expected.
        f.jmlcetak.Value = 2
        ' The report is read from the test's output folder.
        f.ReportViewer1.LocalReport.ReportPath = f.ReportViewer1.LocalReport.ReportPath.Replace(Application.StartupPath, AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c))
        ' A barcode printer name that is not installed gets the code's own message, and nothing prints.
        RalteTro.My.MySettings.Default.printerbarcode = "I7 TIDAK ADA"
        Dim unknown = Ui.Run(Sub() f.Button1.PerformClick())
        RalteTro.My.MySettings.Default.printerbarcode = "PDF"
        Assert.Contains(": Can't find printer ""I7 TIDAK ADA"".", unknown)
        Dim said = Ui.Run(Sub() f.Button1.PerformClick())
        f.Close()

        Assert.Empty(said)
        ' The files appear after the click returns, so the test waits for them.
        Pump(Function() Directory.Exists(pdf) AndAlso Directory.GetFiles(pdf).Length >= printed + 2)
        Assert.Equal(printed + 2, Directory.GetFiles(pdf).Length)
    End Sub

    <Fact>
    Sub RubahStokManual_BooksTheDifference_AndSetsTheStock()
        Item("I7-ADJ", 4)
        ' The login name goes into the card reference, "PENYESUAIAN - BOS".
        LoginName = "BOS"
        Dim f As New UpdateStokManual
        f.Show()
        f.CariTxt.Text = "I7-ADJ"
        f.UpdateStokBtn.PerformClick()
        ' Stock 4 set to 10 is booked as 6 in; then 10 set to 7 is booked as 3 out.
        f.StokTxt.Text = "10"
        Dim said = Ui.Run(Sub() f.SaveUpdateBtn.PerformClick())
        f.UpdateStokBtn.PerformClick()
        f.StokTxt.Text = "7"
        Ui.Run(Sub() f.SaveUpdateBtn.PerformClick())
        ' Index 3 picks location 4.
        f.ComboStok.SelectedIndex = 3
        Ui.Run(Sub() f.SaveUpdateBtn.PerformClick())
        ' A location picked before a search stays picked; its own stock is shown and saved.
        Db.Exec("update masterbrg set stok3=5 where kodebrg='I7-ADJ'; delete from kartustok3 where kodebrg='I7-ADJ'")
        ' Index 2 picks location 3, whose stock of 5 is shown when searched.
        f.ComboStok.SelectedIndex = 2
        f.CariTxt.Text = "I7-ADJ"
        f.UpdateStokBtn.PerformClick()
        Dim shown = f.StokTxt.DoubleValue
        f.StokTxt.Text = "8"
        Ui.Run(Sub() f.SaveUpdateBtn.PerformClick())
        f.Dispose()

        Assert.Contains(said, Function(s) s.StartsWith("Update Stok"))
        Dim dt As New DataTable
        dt.Load(MySqlHelper.ExecuteReader(varConString, "select noreferensi,masuk,keluar,saldo from kartustok1 where kodebrg='I7-ADJ' order by id"))
        ' The item had no card, so an opening row of zeros comes before the two adjustments.
        Assert.Equal({"SALDOAWAL 0 0 0", "PENYESUAIAN - BOS 6 0 10", "PENYESUAIAN - BOS 0 3 7"},
                     dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        Assert.Equal(7.0, Db.Scalar("select stok1 from masterbrg where kodebrg='I7-ADJ'"))
        ' Location 4 is not in company.sync_data, so nothing is booked there.
        Assert.Equal(0.0, Db.Scalar("select stok4 from masterbrg where kodebrg='I7-ADJ'"))
        Assert.Equal(0L, Db.Scalar("select count(*) from kartustok4 where kodebrg='I7-ADJ'"))
        Assert.Equal(5.0, shown)
        ' Only stok3 changes to 8; stok1 keeps 7.
        Assert.Equal("8|7", CStr(Db.Scalar("select concat(stok3,'|',stok1) from masterbrg where kodebrg='I7-ADJ'")))
    End Sub

    <Fact>
    Sub AturLokasiStok_OpensStokAliasFrm_WhichListsAndSavesTheNames()
        Dim name = ""
        ' The menu opens the access form, which names the form to open; the lambda reads that name
        ' and disposes the access form.
        Ui.Run(Sub() RalteTro.My.MyProject.Forms.MDI.AturLokasiStokToolStripMenuItem.PerformClick(),
               Sub(a)
                   name = CType(a, AksesBos_Form).NamaFormTxt.Text
                   a.Dispose()
               End Sub)
        ' The form is built from its name in the RalteTro namespace; an unknown name gives
        ' Nothing, and Show then fails.
        Dim f = CType(GetType(StokAliasFrm).Assembly.CreateInstance("RalteTro." & name), StokAliasFrm)
        ' The current alias is kept so the Finally can put it back.
        Dim before = CStr(Db.Scalar("select alias from stok_alias where stok='stok4'"))
        f.Show()
        Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = "stok4")
        Assert.Equal(before, row.Cells(1).Value)
        row.Cells(1).Value = "I7 Lokasi"
        ' A row without a stock code must not be saved.
        f.DataGridView1.Rows.Add(Nothing, "I7 Tanpa Kode")
        Try
            Dim said = Ui.Run(Sub() f.Button2.PerformClick())
            Assert.Contains(said, Function(s) s.StartsWith("Simpan"))
            Assert.Equal("I7 Lokasi", Db.Scalar("select alias from stok_alias where stok='stok4'"))
            Assert.Equal(0L, Db.Scalar("select count(*) from stok_alias where alias='I7 Tanpa Kode'"))
        Finally
            Db.Exec($"update stok_alias set alias='{before}' where stok='stok4'")
        End Try
        ' Button1 hides the form.
        f.Button1.PerformClick()
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Sub ReStok_ReplaysTheLocation2NotesIntoKartustok2()
        Item("I7-RESTOK")
        ' Location-2 notes: kodetransaksi 2 brings 20 in, 1 takes 3 out and 4 takes 5 out; stok2
        ' starts wrong at 99.
        Db.Exec("update masterbrg set stok2=99 where kodebrg='I7-RESTOK';
                 insert into nota (kunci,tgl,kodetransaksi) values ('I7.1.2','2001-01-01 09:00',2),('I7.2.2','2001-01-02 09:00',1),('I7.3.2','2001-01-03 09:00',4);
                 insert into detailnota (kunci,kodebrg,qty,kodetransaksi) values ('I7.1.2','I7-RESTOK',20,2),('I7.2.2','I7-RESTOK',3,1),('I7.3.2','I7-RESTOK',5,4)")
        Dim f As New ReStokForm
        f.Show()
        ' The form loads its data when shown and reports it in its title.
        Pump(Function() f.Text.StartsWith("Data Berhasil"))
        Dim said As New List(Of String)
        ' The same list is passed in, so the wait inside can see the success message as soon as it
        ' is said.
        Yes(Sub()
                f.btnReStok.PerformClick()
                Pump(Function() said.Any(Function(s) s.Contains("ReStok-Berhasil")))
            End Sub, said)
        f.Close()

        Assert.Contains(said, Function(s) s.Contains("ReStok-Berhasil"))
        ' Replayed from 0: +20 = 20, −3 = 17, −5 = 12; stok2 follows the last balance.
        Assert.Equal("0,20,17,12", Saldos("I7-RESTOK", 2))
        Assert.Equal(12.0, Db.Scalar("select stok2 from masterbrg where kodebrg='I7-RESTOK'"))
    End Sub
End Class

Imports System.IO
Imports System.Reflection

''' <summary>
''' Purchases, purchase returns, the purchase history with its note print, repack and the
''' stock-revision load, on items of this class (codes TB6-...) at store 1.
''' </summary>
Public Class BeliTests
    Inherits DbTest

    Sub New()
        ' The constructor removes every TB6- row from notes, note lines, the four stock cards and
        ' the items, then inserts two items with no stock and known prices, so each test starts
        ' alike.
        MyBase.New()
        ' Notes are deleted through a join on their lines before the lines go, because afterwards
        ' no line would lead to them.
        Db.Exec("delete n from nota n join detailnota d on d.kunci=n.kunci where d.kodebrg like 'TB6-%'")
        Db.Exec("delete from detailnota where kodebrg like 'TB6-%'")
        ' The four stock cards, kartustok1 to kartustok4, are one per location.
        For i = 1 To 4
            Db.Exec($"delete from kartustok{i} where kodebrg like 'TB6-%'")
        Next
        Db.Exec("delete from masterbrg where kodebrg like 'TB6-%'")
        Db.Exec("insert into masterbrg (kodebrg,namabrg,kelompok,satuan,hargabeli,hargajual) values
                 ('TB6-A','Gula 50kg TB6','Sembako','KRG',500000,550000),('TB6-B','Gula 1kg TB6','Sembako','KG',11000,13000)")
    End Sub

    ' Raises the control's KeyDown as a key press would.
    Private Shared Sub Key(c As Control, k As Keys)
        ' OnKeyDown is protected, so it is called through reflection; this runs the KeyDown
        ' handlers without focus or a real keystroke.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Like Ui.Run, but answers Yes to each question box (and OK to the others); returns their captions.
    Private Shared Function RunYes(action As Action, Optional onForm As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        ' handled starts with the windows already open, so onForm never runs on the form under
        ' test or on other windows opened earlier.
        Dim handled As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        ' HashSet.Add returns False for a box already seen, so each box is
                        ' recorded once.
                        If Not handled.Add(f) Then Continue For
                        Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        seen.Add(f.Text & ": " & CStr(text?.GetValue(f)))
                        Dim buttons = f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance)
                        ' The box's buttons are read from a private field: YesNo boxes are
                        ' answered Yes and every other box OK.
                        Dim isQuestion = CType(buttons.GetValue(f), MessageBoxButtons) = MessageBoxButtons.YesNo
                        ' Setting DialogResult on a modal form closes it with that result, without
                        ' having to find its buttons.
                        f.DialogResult = If(isQuestion, DialogResult.Yes, DialogResult.OK)
                    ElseIf onForm IsNot Nothing AndAlso f.Visible AndAlso handled.Add(f) Then
                        onForm(f)
                    End If
                Next
            End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
        End Try
        Return seen
    End Function

    ' One grid line as a user enters it: code and Enter, buy price, quantity and Enter.
    Private Shared Sub AddLine(f As BeliForm, kode As String, harga As String, qty As String)
        f.KodeBarangTXT.Text = kode
        Key(f.KodeBarangTXT, Keys.Enter)
        ' The price is typed after the code's Enter, so harga is what the box holds when the
        ' quantity's Enter adds the line.
        f.HargabeliTxt.Text = harga
        f.QtyTxt.Text = qty
        Key(f.QtyTxt, Keys.Enter)
    End Sub

    Private Shared Function Saved(f As BeliForm, ParamArray lines()() As String) As String
        f.Show()
        f.CustomerNotaTXT.Text = "CV Sumber TB6"
        ' The note key is read before saving, from the number the form shows.
        Dim kunci = f.NomerNotaTxt.Text
        For Each l In lines
            AddLine(f, l(0), l(1), l(2))
        Next
        ' The save asks for confirmation, which RunYes answers Yes.
        RunYes(Sub() f.PembelianBtn.PerformClick())
        Return kunci
    End Function

    Private Shared Function Card(lok As Integer, kunci As String, kode As String) As String
        ' Returns masuk/keluar/saldo of the note's card line for that item at location lok, for
        ' example "3/0/3" for 3 in on an empty stock.
        Return CStr(Db.Scalar($"select concat(masuk,'/',keluar,'/',saldo) from kartustok{lok} where noreferensi='{kunci}' and kodebrg='{kode}'"))
    End Function

    <Fact>
    Sub Purchase_WritesNoteLinesCardAndStockUp_WithTheNewBuyPrice()
        Dim f As New BeliForm
        Dim kunci = Saved(f, {"TB6-A", "480000", "3"})
        f.Dispose()

        ' Transaction code 2 marks a purchase, and the total is 3 × 480000 = 1440000.
        Assert.Equal("2/CV Sumber TB6/1440000.00", CStr(Db.Scalar($"select concat(kodetransaksi,'/',Customer,'/',total) from nota where kunci='{kunci}'")))
        Assert.Equal("3/480000.00/2", CStr(Db.Scalar($"select concat(qty,'/',hargabeli,'/',kodetransaksi) from detailnota where kunci='{kunci}' and kodebrg='TB6-A'")))
        Assert.Equal("3/0/3", Card(1, kunci, "TB6-A"))
        ' Stock at store 1 is 3, and the buy price moves from 500000 to the 480000 just paid.
        Assert.Equal("3/480000", CStr(Db.Scalar("select concat(stok1,'/',hargabeli) from masterbrg where kodebrg='TB6-A'")))
    End Sub

    <Fact>
    Sub PurchaseReturn_BooksStockDown_AndKeepsTheBuyPrice()
        ' An opening balance of 10 at store 1 gives the return stock to book out.
        Db.Exec("insert into kartustok1 (kodebrg,noreferensi,masuk,saldo) values ('TB6-B','SALDOAWAL',10,10)")
        Db.Exec("update masterbrg set stok1=10 where kodebrg='TB6-B'")
        Dim f As New BeliForm With {.Text = "Retur Pembelian"}
        Dim kunci = Saved(f, {"TB6-B", "9000", "4"})
        f.Dispose()

        ' Return keys start with "3.", matching transaction code 3.
        Assert.StartsWith("3.", kunci)
        Assert.Equal(3, Db.Scalar($"select kodetransaksi from nota where kunci='{kunci}'"))
        Assert.Equal(4.0, Db.Scalar($"select qty from detailnota where kunci='{kunci}' and kodetransaksi=3"))
        ' The return books 4 out: 10 − 4 = 6.
        Assert.Equal("0/4/6", Card(1, kunci, "TB6-B"))
        ' The item's buy price stays 11000 even though the return line was priced 9000.
        Assert.Equal("6/11000", CStr(Db.Scalar("select concat(stok1,'/',hargabeli) from masterbrg where kodebrg='TB6-B'")))
    End Sub

    ' Hapus recalculates the note total. One item on several lines of a purchase, and of a return, books
    ' each line on the balance that the line before it left.
    <Fact>
    Sub HapusRecalculatesTheTotal_AnItemOnSeveralLinesBooksEachOnTheLastBalance()
        Dim f As New BeliForm
        f.Show()
        Dim kunci = f.NomerNotaTxt.Text
        For Each line In {"TB6-B 2", "TB6-B 1", "TB6-B 1", "TB6-A 1"}
            AddLine(f, line.Split(" "c)(0), "10000", line.Split(" "c)(1))
        Next
        f.DGV.ClearSelection()
        ' The fourth row, TB6-A, is removed; 2 + 1 + 1 = 4 units of TB6-B at 10000 leave a total
        ' of 40000.
        f.DGV.Rows(3).Selected = True
        f.HapusItem.PerformClick()
        RunYes(Sub() f.PembelianBtn.PerformClick())
        f.Dispose()
        Assert.Equal(40000D, CDec(Db.Scalar($"select total from nota where kunci='{kunci}'")))
        ' Each line's balance starts from the one before it: 2, then 3, then 4.
        Assert.Equal("2,3,4", CStr(Db.Scalar($"select group_concat(saldo order by id) from kartustok1 where noreferensi='{kunci}'")))

        Dim r As New BeliForm With {.Text = "Retur Pembelian"}
        ' Three returns of 1 each, taken from the 4 in stock, leave balances of 3, 2 and 1.
        Dim retur = Saved(r, {"TB6-B", "10000", "1"}, {"TB6-B", "10000", "1"}, {"TB6-B", "10000", "1"})
        r.Dispose()
        Assert.Equal("3,2,1", CStr(Db.Scalar($"select group_concat(saldo order by id) from kartustok1 where noreferensi='{retur}'")))
        Assert.Equal(1.0, Db.Scalar("select stok1 from masterbrg where kodebrg='TB6-B'"))
    End Sub

    <Fact>
    Sub LocationRadios_BookTheNoteToTheirOwnStock_GudangThreeRukoFour()
        Dim gudang As New BeliForm
        gudang.Show()
        ' Radio3 books the note to the gudang's card, kartustok3, and to stok3.
        gudang.Radio3.Checked = True
        Dim kunciGudang = Saved(gudang, {"TB6-A", "500000", "2"})
        gudang.Dispose()
        Dim ruko As New BeliForm
        ruko.Show()
        ' RRuko books to the ruko's card, kartustok4, and to stok4.
        ruko.RRuko.Checked = True
        Dim kunciRuko = Saved(ruko, {"TB6-B", "11000", "5"})
        ruko.Dispose()

        Assert.Equal("2/0/2", Card(3, kunciGudang, "TB6-A"))
        Assert.Equal("5/0/5", Card(4, kunciRuko, "TB6-B"))
        ' The order is stok1, stok3, stok4, stok2, so only the gudang column holds the 2.
        Assert.Equal("0/2/0/0", CStr(Db.Scalar("select concat(stok1,'/',stok3,'/',stok4,'/',stok2) from masterbrg where kodebrg='TB6-A'")))
        Assert.Equal("0/0/5", CStr(Db.Scalar("select concat(stok1,'/',stok3,'/',stok4) from masterbrg where kodebrg='TB6-B'")))
    End Sub

    ' Opens InfoBeliForm through a BeliForm's Info button, picks the note, prints it and returns
    ' the listed keys, the lines shown and the report window's Text and rows.
    Private Shared Function InfoAndPrint(beli As BeliForm, kunci As String) As (keys As List(Of String), lines As Integer, title As String, report As DataTable)
        Dim keys As New List(Of String), lines As Integer, title As String = Nothing, report As DataTable = Nothing
        ' The report is read from the program folder, which under the test host is the host's.
        Dim rdlc = Path.Combine(StartPath(), "Report", "Report_NotaBeli.rdlc")
        ' A missing report file is copied from the Report folder next to the program's assembly;
        ' CodeBase is a URI, and LocalPath turns it into a file path.
        If Not File.Exists(rdlc) Then
            Directory.CreateDirectory(Path.GetDirectoryName(rdlc))
            File.Copy(Path.Combine(Path.GetDirectoryName(New Uri(GetType(BeliForm).Assembly.CodeBase).LocalPath), "Report", "Report_NotaBeli.rdlc"), rdlc)
        End If
        beli.Show()
        ' The callback first gets InfoBeliForm and later the report window its print opens.
        Ui.Run(Sub() beli.InfoBeliBtn.PerformClick(),
               Sub(frm)
                   If TypeOf frm Is InfoBeliForm Then
                       Dim info = CType(frm, InfoBeliForm)
                       For Each r As DataGridViewRow In info.DGV1.Rows
                           keys.Add(CStr(r.Cells(0).Value))
                           ' Making the chosen note's row current makes it the note whose lines
                           ' DGV2 shows and the one printed.
                           If keys.Last() = kunci Then info.DGV1.CurrentCell = r.Cells(0)
                       Next
                       lines = info.DGV2.Rows.Count
                       ' Clicked after this tick returns, so the report window is handed over in a later one.
                       info.BeginInvoke(Sub()
                                            info.CetakBtn.PerformClick()
                                            info.Close()
                                        End Sub)
                   Else
                       title = frm.Text
                       ' The report rows are read from the DataGridView inside the viewer, whose
                       ' DataSource holds the report's table.
                       Dim viewer = frm.Controls.Find("ReportViewer1", True)(0)
                       report = CType(viewer.Controls.OfType(Of DataGridView).First().DataSource, DataTable)
                       frm.Close()
                   End If
               End Sub)
        beli.Dispose()
        Return (keys, lines, title, report)
    End Function

    <Fact>
    Sub InfoBeli_ListsTheNotesOfItsMode_AndPrintsTheChosenNote()
        ' JualClass writes the notes without the form: one purchase and one return, each with a
        ' single line of 2 × TB6-B at 11000.
        Dim t As New JualClass
        Dim beli = t.KunciTransaksi(2)
        For Each k In {beli, t.KunciTransaksi(3)}
            t.FKunciTran = k
            t.FCustomer = "PT Retur TB6"
            t.FKeterangan = ""
            t.FUserId = "BOS"
            t.FNoPeriode = 0
            t.FTotalNota = 22000
            t.Lokasi = 1
            ' The mode is the key's first character: 2 for a purchase and 3 for a return.
            t.FModeTransaksi = CInt(k.Substring(0, 1))
            t.NewBeli(t.FModeTransaksi)
            t.DFNoUrut = 1
            t.DFKodeBrg = "TB6-B"
            t.DFQty = 2
            t.DFJumlah = 22000
            t.DFHargaBeli = 11000
            t.InsertBeli(t.FModeTransaksi)
        Next
        ' After the loop, FKunciTran still holds the key of the return, the last note written.
        Dim retur = t.FKunciTran

        Dim r = InfoAndPrint(New BeliForm With {.Text = "Retur Pembelian"}, retur)
        Assert.Contains(retur, r.keys)
        ' The list shows only notes of the form's own mode.
        Assert.DoesNotContain(beli, r.keys)
        Assert.Equal(1, r.lines)
        Assert.Equal("Retur Pembelian", r.title)
        Dim row = r.report.Rows(0)
        Assert.Equal({retur, "PT Retur TB6", "22000.00", "TB6-B", "Gula 1kg TB6", "KG", "2", "11000.00", "22000.00"},
                     {row("kunci"), row("supplier"), row("total"), row("kodebrg"), row("namabrg"), row("satuan"), row("qty"), row("harga"), row("jumlah")})

        ' The form is disposed on close, so a purchase-mode open lists purchases again.
        r = InfoAndPrint(New BeliForm, beli)
        Assert.Contains(beli, r.keys)
        Assert.DoesNotContain(retur, r.keys)
        Assert.Equal("Nota Pembelian", r.title)
        Assert.Equal(beli, r.report.Rows(0)("kunci"))
    End Sub

    <Fact>
    Sub Repack_TakesOneItemOutOfStockAndPutsTheOtherIn()
        ' Two units of TB6-A at store 1 give the repack stock to take one out.
        Db.Exec("update masterbrg set stok1=2 where kodebrg='TB6-A'")
        LoginName = "BOS"
        Dim f = RalteTro.My.MyProject.Forms.RepackForm1
        f.Show()
        Dim kunci = f.NomerNotaTxt.Text
        ' Enter on the take-out code opens CariKurang; the callback finds TB6-A there, makes it
        ' current and chooses it with Enter.
        Ui.Run(Sub() Key(f.kodeKurangTxt, Keys.Enter),
               Sub(frm)
                   Dim cari = CType(frm, CariKurang)
                   cari.CariTxt.Text = "TB6-A"
                   cari.DGV.CurrentCell = cari.DGV.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(0).Value) = "TB6-A").Cells(1)
                   Key(cari.DGV, Keys.Enter)
               End Sub)
        f.qtyKurangTxt.Text = "1"
        f.kodeTambahTxt.Text = "TB6-B"
        ' The item put in is typed directly, without the search.
        Key(f.kodeTambahTxt, Keys.Enter)
        f.qtyTambahTxt.Text = "50"
        Assert.Equal({"Gula 50kg TB6", "KRG", "Gula 1kg TB6", "KG"}, {f.namaKurangTxt.Text, f.satuanKurang.Text, f.namaTambahTxt.Text, f.satuanTambah.Text})
        RunYes(Sub() f.SimpanBtn.PerformClick())
        f.Dispose()

        Assert.StartsWith("5.", kunci)
        Assert.Equal(5, Db.Scalar($"select kodetransaksi from nota where kunci='{kunci}'"))
        ' Lines in nourut order: −1 for the item taken out, +50 for the item put in.
        Assert.Equal("TB6-A:-1,TB6-B:50", CStr(Db.Scalar($"select group_concat(kodebrg,':',qty order by nourut) from detailnota where kunci='{kunci}'")))
        ' TB6-A goes 2 − 1 = 1.
        Assert.Equal("0/1/1", Card(1, kunci, "TB6-A"))
        Assert.Equal("50/0/50", Card(1, kunci, "TB6-B"))
        ' stok1 values in code order: TB6-A 1, TB6-B 50.
        Assert.Equal("1/50", CStr(Db.Scalar("select group_concat(stok1 order by kodebrg separator '/') from masterbrg where kodebrg like 'TB6-%'")))
    End Sub

    ' The purchase screen's F3 search and repack's two searches close by Tutup and leave the screen under them taking input.
    <Fact>
    Sub SearchesClosedByTutup_LeaveTheScreenUnderThemEnabled()
        Dim b As New BeliForm
        b.Show()
        ' F3 on the purchase form opens CariBarang1; on repack, F3 in each code box opens its own
        ' search.
        Assert.True(Ui.ClosedAndUnderEnabled(b, Sub() Key(b, Keys.F3), Function(w) TryCast(w, CariBarang1)?.TutupBtn))
        b.Dispose()
        Dim r = RalteTro.My.MyProject.Forms.RepackForm1
        r.Show()
        Assert.True(Ui.ClosedAndUnderEnabled(r, Sub() Key(r.kodeKurangTxt, Keys.F3), Function(w) TryCast(w, CariKurang)?.TutupBtn))
        Assert.True(Ui.ClosedAndUnderEnabled(r, Sub() Key(r.kodeTambahTxt, Keys.F3), Function(w) TryCast(w, cariTambah)?.TutupBtn))
        r.Dispose()
    End Sub

    <Fact>
    Sub DoubleClickOnTitle_LoadsTheStockRevisionFileIntoTheGrid()
        Dim file = Path.Combine(StartPath(), "stok_perlu_revisi.csv")
        ' The file is semicolon-separated with a header line; the 2.5 checks that a fractional
        ' quantity survives the load.
        IO.File.WriteAllLines(file, {"no;kodebrg;namabrg;satuan;qty", "1;TB6-A;Gula 50kg TB6;KRG;7", "2;TB6-B;Gula 1kg TB6;KG;2.5"})
        Dim f As New BeliForm
        Try
            f.Show()
            ' OnDoubleClick is protected, so reflection raises it on Label9, the title.
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Label9, {EventArgs.Empty})
            Assert.Equal(2, f.DGV.Rows.Count)
            Dim r = f.DGV.Rows(1)
            Assert.Equal({"2", "TB6-B", "Gula 1kg TB6", "KG", "2.5", "1"},
                         {CStr(r.Cells(0).Value), r.Cells(1).Value, r.Cells(2).Value, r.Cells(3).Value, CStr(r.Cells(4).Value), CStr(r.Cells(9).Value)})
        Finally
            f.Dispose()
            ' The file is deleted in Finally, so a failing assert leaves nothing for later loads.
            IO.File.Delete(file)
        End Try
    End Sub
End Class

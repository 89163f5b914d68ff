Imports System.Drawing
Imports System.IO
Imports System.Reflection

''' <summary>
''' Stock transfers between stores and warehouses and the folder sync. Both stores' sides run
''' against the one test database: the receiving side runs while company.id names the other store.
''' </summary>
Public Class MutasiTests
    Inherits DbTest

    ''' <summary>
    ''' Every test seeds and removes this item code; the SQL below pastes it between quotes, so it
    ''' must not contain one.
    ''' </summary>
    Const Kode As String = "MUTT1"

    ''' <summary>
    ''' Each test gets a fresh instance, so each starts from stok1=10, stok2=4, stok3=7 with opening
    ''' stock cards only for locations 1 and 3; the deletes first remove whatever an earlier run
    ''' left.
    ''' </summary>
    Sub New()
        Db.Exec("delete from masterbrg where kodebrg='" & Kode & "'")
        For n = 1 To 4
            Db.Exec("delete from kartustok" & n & " where kodebrg='" & Kode & "'")
        Next
        Db.Exec("insert into masterbrg (kodebrg,namabrg,kelompok,satuan,stok1,stok2,stok3,hargabeli) values ('" & Kode & "','Barang Mutasi Tes','TES','PCS',10,4,7,1000)")
        Db.Exec("insert into kartustok1 (kodebrg,noreferensi,masuk,saldo) values ('" & Kode & "','SALDOAWAL',10,10)")
        Db.Exec("insert into kartustok3 (kodebrg,noreferensi,masuk,saldo) values ('" & Kode & "','SALDOAWAL',7,7)")
    End Sub

    ''' <summary>
    ''' OnKeyDown is protected, so it is reached by reflection; this raises the control's KeyDown
    ''' handlers without focus or a real key press.
    ''' </summary>
    Private Shared Sub Tekan(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ''' <summary>
    ''' As Ui.Run, but answers each question box with Yes (Ui.Run only closes them), except the
    ''' print prompts ("Cetak ..."), which print into the program folder; returns what the boxes said.
    ''' </summary>
    Private Shared Function Ya(action As Action) As List(Of String)
        ' Every box's "title: text" is collected here, in the order the ticks found them.
        Dim seen As New List(Of String)
        ' The tick runs on the UI thread, so it also fires while a modal box pumps messages inside
        ' the action.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                ' The open forms are copied first because clicking or closing a box changes
                ' Application.OpenForms during the loop.
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
                    ' When a box type has no msgbox_text field, the null-conditional gives Nothing
                    ' and only the title is recorded.
                    Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    seen.Add(f.Text & ": " & CStr(text?.GetValue(f)))
                    ' A Yes button counts only when the title does not start with "Cetak";
                    ' otherwise the box is just closed.
                    Dim yes = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes" AndAlso Not f.Text.StartsWith("Cetak"))
                    If yes IsNot Nothing Then yes.PerformClick() Else f.Close()
                Next
            End Sub
        t.Start()
        Try
            action()
        Finally
            ' Stopped in Finally, so a failing action does not leave the timer answering boxes of
            ' later tests.
            t.Stop()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' n picks the stokN column, 1 to 4, of the seeded item.
    ''' </summary>
    Private Shared Function Stok(n As Integer) As Double
        Return CDbl(Db.Scalar("select stok" & n & " from masterbrg where kodebrg='" & Kode & "'"))
    End Function

    ''' <summary>
    ''' The filter is pasted into the SQL as given.
    ''' </summary>
    Private Shared Function Folder(where As String) As String
        Return CStr(Db.Scalar("select path from folder_drive where " & where))
    End Function

    ''' <summary>Store 1 (seeded locations 1 2 3) sends 2 from location 1 and 3 from location 3 to store 2,
    ''' and the grid is cleared without an error box.</summary>
    Private Shared Function KirimMutasi() As String
        Dim f As New MutasiForm
        f.Show()
        ' The note key is read before saving, to find the saved note and its exported file
        ' afterwards.
        Dim kunci = f.NomerNotaTxt.Text
        f.Radio2.Checked = True
        f.KodeBarangTXT.Text = Kode
        Tekan(f.KodeBarangTXT, Keys.Enter)
        ' The DataGridView indexer is (column, row): row 0 gets 2 in column 0 and 3 in column 2,
        ' the columns of locations 1 and 3.
        f.DGStok(0, 0).Value = 2
        f.DGStok(2, 0).Value = 3
        Tekan(f.QtyTxt, Keys.Enter)
        ' The save must finish without a box mentioning "out of range".
        Assert.DoesNotContain(Ya(Sub() f.PembelianBtn.PerformClick()), Function(s) s.Contains("out of range"))
        f.Dispose()
        Return kunci
    End Function

    <Fact>
    Sub TransferToStore_SavesNoteDeductsEachSourceLocationAndExportsFile()
        Dim kunci = KirimMutasi()
        ' Kind 4 is the transfer note, the kind InfoMutasiForm lists.
        Assert.Equal(4, CInt(Db.Scalar("select kodetransaksi from nota where kunci='" & kunci & "'")))
        ' One quantity per location in order, each followed by a space: 2 from 1, 0 from 2, 3 from
        ' 3.
        Assert.Equal("2 0 3 ", CStr(Db.Scalar("select s_value from detailnota where kunci='" & kunci & "'")))
        ' 10−2=8 and 7−3=4; location 2 sent nothing and stays at 4.
        Assert.Equal({8.0, 4.0, 4.0}, {Stok(1), Stok(2), Stok(3)})
        Assert.Equal(3.0, CDbl(Db.Scalar("select keluar from kartustok3 where noreferensi='" & kunci & "'")))
        ' The file name starts with the receiving store's id, 2, and ends with the note key.
        Assert.True(File.Exists(Path.Combine(Folder("Folder='Mutasi'"), "2mutasi_" & kunci & ".xml")))
    End Sub

    <Fact>
    Sub TransferHistory_ListsTheKind4NotesWithTheirLines()
        Dim kunci = KirimMutasi()
        Dim f As New InfoMutasiForm
        f.Show()
        ' Single fails unless exactly one line of the note is listed, matching the one item sent.
        Dim baris = CType(f.DGV.DataSource, DataTable).Select("kunci='" & kunci & "'")
        Assert.Equal(Kode, CStr(baris.Single()("kodebrg")))
        f.Dispose()
    End Sub

    <Fact>
    Sub TransferBetweenWarehouses_MovesStockFromSourceToDestination()
        Dim f As New MutasiGudangFrm
        f.Show()
        ' Each combo text is a label and a masterbrg stock column, split by "|".
        f.asalCombo.Text = "Gudang|stok3"
        f.tujuanCombo.Text = "Ruko|stok4"
        ' Enter on the empty code box is expected to raise a CariMutasiGudang window; the lambda
        ' gives Ui.ClosedAndUnderEnabled its TutupBtn, or Nothing for any other window.
        Assert.True(Ui.ClosedAndUnderEnabled(f, Sub() Tekan(f.KodeBarangTXT, Keys.Enter), Function(w) TryCast(w, CariMutasiGudang)?.TutupBtn))
        f.KodeBarangTXT.Text = Kode
        Tekan(f.KodeBarangTXT, Keys.Enter)
        f.QtyTxt.Text = "2"
        Tekan(f.QtyTxt, Keys.Enter)
        Dim kunci = f.NomerNotaTxt.Text
        Ya(Sub() f.PembelianBtn.PerformClick())
        f.Dispose()
        ' stok3 7−2=5; stok4, left unset by the seed, ends at 2.
        Assert.Equal(5.0, Stok(3))
        Assert.Equal(2.0, Stok(4))
        ' s_lokasi holds the destination location, 4, as text.
        Assert.Equal("4", CStr(Db.Scalar("select s_lokasi from detailnota where kunci='" & kunci & "'")))
    End Sub

    ''' <summary>
    ''' Store 1's file is registered, listed and applied while company.id says 2: BELUM APPLY to
    ''' APPLY, the receiver's stock up, the sender's deductions (every location) repeated.
    ''' </summary>
    <Fact>
    Sub ReceivedTransfer_RegisteredListedAppliedOnce_ThenOpensReadOnly()
        Dim kunci = KirimMutasi()
        Dim nama = "2mutasi_" & kunci & ".xml"
        ' The company row now names store 2, so the program below acts as the receiving store;
        ' Finally restores id 1 and sync_data '1 2 3' even when an assert fails.
        Db.Exec("update company set sync_data='1', id=2")
        Try
            Dim d As New FolderDropBox
            d.Show()
            d.TextBox1.Text = kunci
            ' With the note key typed in, HapusItem registers the received file, which then reads
            ' BELUM APPLY.
            Ui.Run(Sub() d.HapusItem.PerformClick())
            Assert.Equal("BELUM APPLY", CStr(Db.Scalar("select status from sync_mutasi where filename='" & nama & "'")))

            RalteTro.My.MyProject.Forms.MDI.FSCek()
            Dim baris = RalteTro.My.MyProject.Forms.MDI.DGMutasi.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = nama)
            ' A file not yet applied is shown cyan in the main window's transfer list.
            Assert.Equal(Color.Cyan, baris.DefaultCellStyle.BackColor)

            Dim info As New InfoMutasi
            info.Show()
            Assert.Single(CType(info.DGV.DataSource, DataTable).Select("filename='" & nama & "'"))
            info.Dispose()

            Dim t As New TerimaMutasiForm With {.Text = nama}
            t.Show()
            ' Column 7 is the tick that marks the line to be applied.
            t.DGV.Rows(0).Cells(7).Value = True
            Ya(Sub() t.PembelianBtn.PerformClick())
            ' stok2 4+2+3=9, while the sender's deductions are made again on the shared table:
            ' stok1 8−2=6, stok3 4−3=1.
            Assert.Equal(9.0, Stok(2))
            Assert.Equal(6.0, Stok(1))
            Assert.Equal(1.0, Stok(3))
            Assert.Equal("APPLY", CStr(Db.Scalar("select status from sync_mutasi where filename='" & nama & "'")))

            baris = RalteTro.My.MyProject.Forms.MDI.DGMutasi.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = nama)
            RalteTro.My.MyProject.Forms.MDI.DGMutasi.CurrentCell = baris.Cells(1)
            Dim dibuka As TerimaMutasiForm = Nothing
            ' OnDoubleClick is protected; raising it runs the grid's handler for the current row,
            ' and the callback keeps the TerimaMutasiForm it opens and closes it.
            Ui.Run(Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(RalteTro.My.MyProject.Forms.MDI.DGMutasi, {EventArgs.Empty}),
                   Sub(f)
                       dibuka = TryCast(f, TerimaMutasiForm)
                       f.Close()
                   End Sub)
            Assert.Equal(kunci, dibuka.NomerNotaTxt.Text)
            ' A file already applied opens with saving disabled.
            Assert.False(dibuka.PembelianBtn.Enabled)
        Finally
            Db.Exec("update company set id=1, sync_data='1 2 3'")
        End Try
    End Sub

    ''' <summary>
    ''' Store 2 sends its stock as {2}stok_{ticks}.xml into the idtujuan 4 folder; store 1 registers
    ''' it and applies it to its stok2 column.
    ''' </summary>
    <Fact>
    Sub StockPackage_SentByOneStore_RegisteredAndAppliedByTheOther()
        ' Read while company.id is still 1.
        Dim data = Folder("idtujuan=4")
        Dim paket As String
        Db.Exec("update company set id=2")
        Try
            Db.Exec("update masterbrg set stok2=13 where kodebrg='" & Kode & "'")
            Dim u As New UploadForm
            u.Show()
            Ui.Run(Sub() u.SyncBtn.PerformClick())
            u.Dispose()
            ' Names differ only in the tick count, which has the same number of digits for present
            ' times, so the greatest name is the newest package.
            paket = Path.GetFileName(Directory.GetFiles(data, "2stok_*.xml").Max())
            Dim ds As New DataSet
            ds.ReadXml(Path.Combine(data, paket))
            ' Store 2 exports its own stock column, stok2, right after the item code.
            Assert.Equal({"kodebrg", "stok2"}, ds.Tables(0).Columns.Cast(Of DataColumn).Take(2).Select(Function(c) c.ColumnName))
        Finally
            Db.Exec("update company set id=1")
        End Try
        ' Set back to 4, so only applying the package can make it 13.
        Db.Exec("update masterbrg set stok2=4 where kodebrg='" & Kode & "'")

        Dim u1 As New UploadForm
        u1.Show()
        Ui.Run(Sub() u1.SyncBtn.PerformClick())
        u1.Dispose()
        Assert.Equal("BELUM APPLY", CStr(Db.Scalar("select status from sync_newdata where filename='" & paket & "'")))

        RalteTro.My.MyProject.Forms.MDI.FSCek()
        RalteTro.My.MyProject.Forms.MDI.DGVHis.CurrentCell = RalteTro.My.MyProject.Forms.MDI.DGVHis.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = paket).Cells(1)
        Dim a As New ApplyForm With {.Text = paket}
        a.Show()
        Ui.Run(Sub()
                   a.ApplyBtn.PerformClick()
                   ' The apply is polled for up to 20 seconds while messages are pumped; if the
                   ' status never becomes APPLY the loop just ends and the stock check below
                   ' fails.
                   Dim batas = Now.AddSeconds(20)
                   While CStr(Db.Scalar("select status from sync_newdata where filename='" & paket & "'")) <> "APPLY" AndAlso Now < batas
                       Application.DoEvents()
                   End While
               End Sub)
        a.Dispose()
        Assert.Equal(13.0, Stok(2))
    End Sub

    ''' <summary>The sink speaks just enough SMTP: the stand-in asks EHLO on a first connection, then sends on a second.</summary>
    <Fact>
    Sub SyncSettings_TestMailReachesTheSmtpServerOnThisMachine()
        ' Port 0 lets the system choose a free port, read back below.
        Dim sink As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        sink.Start()
        Dim mail As New List(Of String)
        ' Each connection is greeted with 220 and every command gets 250; lines after DATA are
        ' kept up to the lone ".", and connections are accepted until a full message has arrived.
        Dim server = Threading.Tasks.Task.Run(
            Sub()
                Do
                    ' SMTP lines end in CRLF and the client waits for each reply, hence the
                    ' NewLine and AutoFlush.
                    Using c = sink.AcceptTcpClient(), r As New StreamReader(c.GetStream()), w As New StreamWriter(c.GetStream()) With {.NewLine = vbCrLf, .AutoFlush = True}
                        w.WriteLine("220 sink")
                        Dim line = r.ReadLine()
                        ' ReadLine gives Nothing when the client drops the connection.
                        Do While line IsNot Nothing AndAlso line <> "QUIT"
                            If line = "DATA" Then
                                w.WriteLine("354 go")
                                Do
                                    line = r.ReadLine()
                                    mail.Add(line)
                                Loop Until line = "."
                            End If
                            w.WriteLine("250 ok")
                            line = r.ReadLine()
                        Loop
                        w.WriteLine("221 bye")
                    End Using
                Loop Until mail.Contains(".")
            End Sub)
        ' The old host and port are kept and put back in Finally.
        Dim host = Smtp("127.0.0.1", CStr(CType(sink.LocalEndpoint, Net.IPEndPoint).Port))
        Dim f As New GDriveForm
        Try
            f.Show()
            Assert.Contains("Sent", String.Join("|", Ui.Run(Sub() f.BtnTest.PerformClick())))
            ' The mail list is filled on the server's thread; it is read only after Wait shows
            ' that thread has ended.
            Assert.True(server.Wait(10000))
            Assert.Contains("Subject: Try test Send", mail)
            Assert.Contains("Helooo Test Text Body", mail)
        Finally
            f.Close()
            Smtp(host(0), host(1))
            sink.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Points the stand-in at an SMTP server through the appSettings the test host has loaded (Mono's
    ''' configuration system keeps them in one Configuration and ignores RefreshSection); returns the old host and port.
    ''' </summary>
    Private Shared Function Smtp(host As String, port As String) As String()
        ' configSystem is private, and its Configuration property is non-public; both are reached
        ' by reflection.
        Dim sys = GetType(System.Configuration.ConfigurationManager).GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim cfg = CType(sys.GetType().GetProperty("Configuration", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(sys), System.Configuration.Configuration)
        Dim a = cfg.AppSettings.Settings
        ' Both keys must already be in appSettings; a missing one makes the indexer return Nothing
        ' and this line throws.
        Dim old = {a("SmtpHost").Value, a("SmtpPort").Value}
        ' Only the loaded settings change in memory; nothing is written to the config file.
        a("SmtpHost").Value = host
        a("SmtpPort").Value = port
        Return old
    End Function
End Class

' Loads a stock-transfer XML file, named by the form's caption, into a grid where the user ticks
' items to accept. On load, the header fields are filled from the first row of the XML. Each item
' row is flagged by whether its code already exists in masterbrg. When the user confirms, the
' shared Mutasi object first inserts the header and then inserts each ticked row in turn. After
' that, the matching sync_mutasi record is set to APPLY, MDI.FSCek runs and the form closes.
Imports MySql.Data.MySqlClient

Public Class TerimaMutasiForm
    Dim XmlData As New DataTable
    Dim MasterBrg As New BarangClass
    Dim Mutasi As New MutasiClass

    Private Sub TerimaMutasiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            MasterBrg.Upload.MutasiFolder()
            ' The file name is the form's Text, so the caption must be set before the form loads;
            ' Folder is read only after MutasiFolder has run.
            Dim strFile As String = MasterBrg.Upload.Folder & "\" & Me.Text
            XmlData.TableName = "Mutasi"
            ' The schema is read before the data so the columns get their declared types; any
            ' failure here, including a missing file, shows the warning instead.
            XmlData.ReadXmlSchema(strFile)
            XmlData.ReadXml(strFile)
            DGV.Rows.Clear()
            MutasIData()
        Catch ex As Exception
            MessageBox.Show("Data Tidak Dapat Dibuka Karena " & ex.Message, "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    Private Sub MutasIData()
        ' Header values come from row 0 only, so a file with no rows throws here and is caught by
        ' the Load handler.
        NomerNotaTxt.Text = XmlData(0)("kunci")
        ' The sender writes tgl as MySQL's '%d-%M-%Y', e.g. "05-March-2025" (English month names).
        TanggalMutasi.Value = Date.ParseExact(XmlData(0)("tgl"), "dd-MMMM-yyyy", Globalization.CultureInfo.InvariantCulture)
        CustomerNotaTXT.Text = XmlData(0)("userid")
        Dim noR As Integer = XmlData.Rows.Count - 1
        For noRow As Integer = 0 To noR
            Dim KodeBrg As String = XmlData(noRow)("kodebrg")
            ' Column 7 is the tick box and starts unticked; column 8 holds the existence flag, and
            ' column 0 numbers rows from 1.
            DGV.Rows.Add(New String() {noRow + 1, KodeBrg, XmlData(noRow)("namabrg"), XmlData(noRow)("satuan"), XmlData(noRow)("qty"),
                         XmlData(noRow)("s_lokasi"), XmlData(noRow)("s_value"), False, dataBrg(KodeBrg)})
        Next
    End Sub
    Private Function dataBrg(kode As String) As String
        Dim Fkode As New MySqlParameter("kodebrg", kode)
        Dim Excus As Integer = 0
        ' There is one counted, parameterised query per grid row; any count above zero gives
        ' "ADA".
        Excus = MySqlHelper.ExecuteScalar(varConString, "select count(*) from masterbrg where kodebrg=@kodebrg", Fkode)
        If Excus > 0 Then
            Return "ADA"
        Else
            Return "TIDAK ADA"
        End If
    End Function
    Private Sub PembelianBtn_Click(sender As Object, e As EventArgs) Handles PembelianBtn.Click
        Dim terpilih As Integer = 0
        For N As Integer = 0 To DGV.Rows.Count - 1
            ' Any single ticked row is enough to allow saving; the loop scans every row without
            ' stopping early.
            If DGV.Rows.Item(N).Cells(7).Value = True Then
                terpilih = 1
            End If
        Next
        If terpilih > 0 Then
            If MessageBox.Show("Terapkan Perubahan Stok", "Terapkan Perubahan", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                SimpanMutasi()
            End If
        Else
            MessageBox.Show("Tidak Dapat di Proses,Minimal 1 Barang Terpilih", "Cek Barang", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    Private Sub SimpanMutasi()
        Mutasi.Fkunci = NomerNotaTxt.Text
        Mutasi.Ftgl = TanggalMutasi.Value
        Mutasi.Fuserid = CustomerNotaTXT.Text
        ' The header is inserted once, before any detail; each ticked row then overwrites the same
        ' fields before InsertDetailMutasil.
        Mutasi.InsertMutasi()
        For j As Integer = 0 To DGV.RowCount - 1
            If DGV.Rows.Item(j).Cells(cVer.Name).Value = True Then
                Mutasi.Fkodebrg = DGV.Rows(j).Cells(1).Value
                Mutasi.Fnamabrg = MySqlHelper.EscapeString(DGV.Rows(j).Cells(2).Value)
                Mutasi.Fsatuan = DGV.Rows(j).Cells(3).Value
                ' A comma decimal such as "2,5" becomes "2.5" and parses to 2.5 under the
                ' invariant culture.
                Mutasi.Fqty = Convert.ToDouble(Replace(DGV.Rows(j).Cells(4).Value, ",", "."), System.Globalization.CultureInfo.InvariantCulture)
                Mutasi.SLokasi = DGV.Rows(j).Cells(5).Value
                Mutasi.SValue = DGV.Rows(j).Cells(6).Value
                Mutasi.InsertDetailMutasil()
            End If
        Next

        ' The escaped form Text is the same file name used at load, so it marks that file's
        ' sync_mutasi row as applied.
        Mutasi.ExecSQL(String.Format("update sync_mutasi set status='APPLY' where filename='{0}'", MySqlHelper.EscapeString(Me.Text)))

        MDI.FSCek()
        MessageBox.Show("Perubahan Telah Dilakukan", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Closed, and disposed by FormClosed: under Mono a dialog disposed without Close leaves the main window disabled.
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub TerimaMutasiForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub DGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellContentClick

    End Sub

    Private Sub DGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        If e.ColumnIndex = 0 Then
            Try
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class

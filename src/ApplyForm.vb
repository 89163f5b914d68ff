' Loads one sync package file, an XML table chosen from the row selected in the MDI form's history
' grid, shows it in a grid, and writes it into MySQL on a background worker. Load picks the table
' name, and that name later selects one of three write paths in DoWork: update-or-insert of master
' items, parameterized insert of stock-card rows, or a one-column update of master items. The row
' count shown in JmlLabel becomes the worker's loop bound. Only a run that ends without error or
' cancellation marks the package applied in sync_newdata, keyed by the form's title, which is also
' the file name.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.IO

Public Class ApplyForm
    Dim XmlData As New DataTable
    Dim MasterBrg As New BarangClass
    Dim Lokasi As String = MasterBrg.Company.idToko

    ''' <summary>
    ''' TutupForm_Click also calls FSCek and then Close, which raises this event, so FSCek runs
    ''' twice on that path.
    ''' </summary>
    Private Sub ApplyForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MDI.FSCek()
        Me.Dispose()
    End Sub

    Private Sub ApplyForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            ' If the history grid has no current row, CurrentRow is Nothing and the resulting
            ' exception lands in the Catch below, which shows the empty-data message.
            Dim Namatabel As String = MDI.DGVHis.Rows(MDI.DGVHis.CurrentRow.Index).Cells(1).Value

            Dim Path As String

            MasterBrg.Upload.LihatFolder(4)
            ' The form's Text is the package file name; RunWorkerCompleted reuses it as the
            ' filename key in sync_newdata.
            Path = MasterBrg.Upload.Folder & "\" & Me.Text
            ' "kartustok" is tested before "stok" because it also contains "stok". The first
            ' character of the entry is appended, so "1kartustok" gives "KartuStok1" and "1stok"
            ' gives "stok1".
            If InStr(Namatabel, "kartustok") > 0 Then
                XmlData.TableName = "KartuStok" & Microsoft.VisualBasic.Left(Namatabel, 1)
            ElseIf InStr(Namatabel, "stok") > 0 Then
                XmlData.TableName = "stok" & Microsoft.VisualBasic.Left(Namatabel, 1)
            Else
                XmlData.TableName = "MasterBrg"
            End If

            ' The schema is read first so the table gets its columns and types before ReadXml
            ' fills the rows; the TableName set above decides which table in the file is matched.
            XmlData.ReadXmlSchema(Path)
            XmlData.ReadXml(Path)
            DataGridView1.DataSource = XmlData
            ' This count becomes the worker's loop bound through ApplyBtn_Click, so it must stay
            ' in step with XmlData.Rows.
            JmlLabel.Text = XmlData.Rows.Count
        Catch ex As Exception
            MessageBox.Show("Data Kosong", "Tidak Di Temukan Data di dalam Paket Sinkron")
        End Try

    End Sub

    Private Sub TutupForm_Click(sender As Object, e As EventArgs) Handles TutupForm.Click
        'Update Sync Histroy
        MDI.FSCek()
        Me.Close()
    End Sub

    Private Sub ApplyBtn_Click(sender As Object, e As EventArgs) Handles ApplyBtn.Click
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.WorkerSupportsCancellation = True
        ' RunWorkerAsync throws InvalidOperationException if the worker is still busy from an
        ' earlier click.
        BackgroundWorker1.RunWorkerAsync(JmlLabel.Text)
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Lines before the Try are unguarded: a non-numeric label here escapes DoWork and reaches
        ' RunWorkerCompleted as e.Error.
        Dim AngkaLooping As Integer = Convert.ToInt32(e.Argument)
        Dim MySqlCmd As New MySqlCommand
        MySqlCmd.Connection = MasterBrg.Upload.MySqlKoneksi
        Try
            If XmlData.TableName = "MasterBrg" Then
                For nomor As Integer = 0 To AngkaLooping - 1
                    Dim hargajualp4 As Integer = XmlData.Rows(nomor)("hargajualp4")
                    Dim hargajualp1 As Integer = XmlData.Rows(nomor)("hargajualp1")
                    Dim hargajualp2 As Integer = XmlData.Rows(nomor)("hargajualp2")
                    Dim hargajual As Integer = XmlData.Rows(nomor)("hargajual")
                    Dim kodebrg As String = XmlData.Rows(nomor)("kodebrg")
                    Dim namabrg As String = XmlData.Rows(nomor)("namabrg")
                    Dim kelompok As String = MySql.Data.MySqlClient.MySqlHelper.EscapeString(XmlData.Rows(nomor)("kelompok"))
                    Dim satuan As String = MySql.Data.MySqlClient.MySqlHelper.EscapeString(XmlData.Rows(nomor)("satuan"))
                    Dim nobrg As Integer = XmlData.Rows(nomor)("nobrg")
                    Dim hargabeli As Integer = 0
                    ' A missing hargabeli column or a DBNull value that cannot convert to Integer
                    ' falls back to 0.
                    Try

                        hargabeli = XmlData.Rows(nomor)("hargabeli")
                    Catch ex As Exception
                        hargabeli = 0
                    End Try
                    ' Values are escaped and formatted into the SQL text rather than bound; the
                    ' numeric fields are quoted as strings as well.
                    MySqlCmd.CommandText = String.Format("Update masterbrg SET namabrg='{0}',
                                        hargajualp1='{1}',hargajualp2='{2}',hargajual='{3}',
                                        kelompok='{4}',satuan='{5}',nobrg='{6}',
                                        hargabeli='{7}',hargajualp4='{8}',diskon2=0  
                                        where kodebrg='{9}'",
                                        MySql.Data.MySqlClient.MySqlHelper.EscapeString(namabrg),
                                        hargajualp1,
                                        hargajualp2,
                                        hargajual,
                                        kelompok,
                                        satuan,
                                        nobrg, hargabeli, hargajualp4,
                                        MySql.Data.MySqlClient.MySqlHelper.EscapeString(kodebrg))
                    Dim rowaffect As Integer = MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(varConString, MySqlCmd.CommandText)
                    ' When no row is reported for the kodebrg, the item is inserted instead, with
                    ' diskon1 fixed at 10 and diskon2 at 0. A failed insert only shows a message
                    ' and the loop goes on to the next row.
                    If rowaffect = 0 Then
                        Dim stringinsert As String = String.Format("Insert Into masterbrg SET hargajualp1='{0}',
                                                hargajualp2='{1}',
                                                hargajualp4='{2}',
                                                hargajual='{3}',
                                                kodebrg='{4}', 
                                                namabrg='{5}',
                                                kelompok='{6}',
                                                satuan='{7}',
                                                nobrg='{8}',
                                                hargabeli='{9}',
                                                diskon1='10',
                                                diskon2='0'",
                                                hargajualp1,
                                                hargajualp2,
                                                hargajualp4,
                                                hargajual,
                                                MySql.Data.MySqlClient.MySqlHelper.EscapeString(kodebrg),
                                                MySql.Data.MySqlClient.MySqlHelper.EscapeString(namabrg),
                                                kelompok,
                                                satuan,
                                                nobrg, hargabeli)
                        Try
                            MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(varConString, stringinsert)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If

                    ' "/" is floating-point division and the result is rounded to an Integer
                    ' percent: row 1 of 3 gives 33. The last report is (n-1)/n, so four rows end
                    ' at 75.
                    BackgroundWorker1.ReportProgress((nomor / AngkaLooping) * 100)
                Next
            ElseIf LCase(Microsoft.VisualBasic.Left(XmlData.TableName, 9)) = "kartustok" Then
                For nomor As Integer = 0 To AngkaLooping - 1
                    Dim nomorurut As Integer = XmlData.Rows(nomor)(0)
                    ' Columns are read by position 0 to 11, so the package's column order must
                    ' match this layout; only the first 10 characters of column 1 are kept.
                    Dim tanggal As String = Microsoft.VisualBasic.Left(XmlData.Rows(nomor)(1), 10)
                    Dim kodebrg As String = XmlData.Rows(nomor)(2)
                    Dim keterangan As String = XmlData.Rows(nomor)(3)
                    Dim masuk As Decimal = XmlData.Rows(nomor)(4)
                    Dim keluar As Decimal = XmlData.Rows(nomor)(5)
                    Dim hargapokok As Decimal = XmlData.Rows(nomor)(6)
                    Dim saldo As Decimal = XmlData.Rows(nomor)(7)
                    Dim nilai As Decimal = XmlData.Rows(nomor)(8)
                    Dim hargapokoksaldo As Decimal = XmlData.Rows(nomor)(9)
                    Dim nilaisaldo As Decimal = XmlData.Rows(nomor)(10)
                    Dim nobrg As Integer = XmlData.Rows(nomor)(11)
                    ' The values are listed positionally with a constant 1 as the last column, so
                    ' the target table's column order must match. The table name comes from
                    ' XmlData.TableName set in Load.
                    MySqlCmd.CommandText = String.Format("insert into {0} values (@nomorurut,@tanggal,
                     @kodebrg,@keterangan,@masuk,@keluar,@hargapokok,@saldo,
                     @nilai,@hargapokoksaldo,@nilaisaldo,1)",
                                 XmlData.TableName)
                    MySqlCmd.Parameters.Clear()
                    MySqlCmd.Parameters.AddWithValue("nomorurut", nomorurut)
                    MySqlCmd.Parameters.AddWithValue("tanggal", tanggal)
                    MySqlCmd.Parameters.AddWithValue("kodebrg", kodebrg)
                    MySqlCmd.Parameters.AddWithValue("keterangan", keterangan)
                    MySqlCmd.Parameters.AddWithValue("masuk", masuk)
                    MySqlCmd.Parameters.AddWithValue("keluar", keluar)
                    MySqlCmd.Parameters.AddWithValue("hargapokok", hargapokok)
                    MySqlCmd.Parameters.AddWithValue("saldo", saldo)
                    MySqlCmd.Parameters.AddWithValue("nilai", nilai)
                    MySqlCmd.Parameters.AddWithValue("hargapokoksaldo", hargapokoksaldo)
                    MySqlCmd.Parameters.AddWithValue("nilaisaldo", nilaisaldo)
                    MySqlCmd.ExecuteNonQuery()
                Next
            Else
                For nomor As Integer = 0 To AngkaLooping - 1
                    Dim kodebrg As String = XmlData.Rows(nomor)(0)
                    Dim CountField As String = XmlData.Rows(nomor)(1)
                    Dim ColumnName As String = XmlData.Columns(1).ColumnName
                    ' The column name is taken from the package's second column, with backticks
                    ' doubled so it stays a single quoted identifier. The `<>` test writes only
                    ' rows whose value differs; under SQL's rules a NULL in that column never
                    ' matches.
                    MySqlCmd.CommandText = String.Format("Update masterbrg SET `{0}`=@nilai where kodebrg=@kodebrg and `{0}`<>@nilai", ColumnName.Replace("`", "``"))
                    MySqlCmd.Parameters.Clear()
                    MySqlCmd.Parameters.AddWithValue("nilai", CountField)
                    MySqlCmd.Parameters.AddWithValue("kodebrg", kodebrg)
                    MySqlCmd.ExecuteNonQuery()
                    BackgroundWorker1.ReportProgress((nomor / AngkaLooping) * 100)
                Next
            End If

        Catch ex As Exception
            ' CancelAsync only sets CancellationPending. e.Cancel tells RunWorkerCompleted not to
            ' mark the package as applied.
            BackgroundWorker1.CancelAsync()
            ' Any failure stops the whole loop; rows already written stay written.
            e.Cancel = True
            MessageBox.Show("Update Tidak Dapat Di Lanjutkan Karena" & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ProgressBar1.Value = ProgressBar1.Maximum
        ProgressBar1.Value = e.ProgressPercentage
        ProgressLabel.Text = e.ProgressPercentage & "%"
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            MessageBox.Show("Update Tidak Dapat Di Lanjutkan Karena" & e.Error.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        If e.Cancelled Then Return
        MessageBox.Show("Data Sudah Di Update dengan Data Yang Terbaru", "Konfirmasi", MessageBoxButtons.OK,
                        MessageBoxIcon.Information)
        ' Runs only on a clean finish, so an errored or cancelled run leaves the package unmarked.
        MasterBrg.ExecSQL(String.Format("Update sync_newdata SET Status='APPLY' Where filename='{0}'", MySql.Data.MySqlClient.MySqlHelper.EscapeString(Me.Text)))
    End Sub


End Class

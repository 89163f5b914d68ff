' Lets the user pick an item group, list that group's items in a grid, export the grid to an Excel
' file, and import prices from an Excel file back into the masterbrg table. On load, a background
' worker reads the distinct group names into an autocomplete list for the group combo box.
' Validating the combo loads the group through BarangClass and fills DataGridView1, which BWExpor
' later writes out through Excel interop to the path chosen in the save dialog. BWImpor reads a
' workbook row by row and issues one UPDATE per item code. All three workers drive the same
' ProgressBar1.
Imports MySql.Data.MySqlClient
Imports Syncfusion.Windows.Forms

Public Class EksporXLSForm
    ''' <summary>
    ''' One connection object shared by the load query, the group reader and the import updates.
    ''' </summary>
    Dim Con1 As New Mysql_class
    Dim masterbrg As New BarangClass
    Dim dataKelompok As New AutoCompleteStringCollection
    Dim totRecord As Integer
    ''' <summary>
    ''' Set by Button2_Click before BWExpor starts; read by the export worker and again by its
    ''' completion message.
    ''' </summary>
    Dim FileName As String
    Dim Total As Decimal

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        If MessageBox.Show("Tutup Form Ekspor Data", "Konfirmasi Tutup Form", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Me.Dispose()
        End If
    End Sub

    Private Sub EksporXLSForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            TutupBtn.PerformClick()
        End If
    End Sub

    Private Sub EksporXLSForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        BW1.WorkerReportsProgress = True
        BW1.WorkerSupportsCancellation = True
        ' The count of distinct groups is taken first so BW1 can turn its row counter into a
        ' percentage.
        totRecord = MySqlHelper.ExecuteScalar(Con1.MySqlKoneksi, "Select count(*) From (Select kelompok From masterbrg group by kelompok) AS k")
        BW1.RunWorkerAsync(totRecord)


    End Sub

    Private Sub BW1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        Dim nilai As Int32
        Dim TempStr As String = ""
        Dim i As Integer = 0
        nilai = e.Argument
        Dim queryNamaPengguna As New MySqlCommand
        Dim reader As MySqlDataReader
        queryNamaPengguna.CommandText = "Select kelompok From masterbrg group by kelompok"
        queryNamaPengguna.Connection = Con1.MySqlKoneksi
        reader = queryNamaPengguna.ExecuteReader
        While reader.Read
            i = i + 1
            TempStr = If(IsDBNull(reader(0)), String.Empty, reader.GetString(0))
            dataKelompok.Add(TempStr)
            ' Percentage is rows read over the group count; with 4 groups, the third row reports
            ' Convert.ToInt32(0.75 * 100) = 75.
            BW1.ReportProgress(Convert.ToInt32(i / nilai * 100))
        End While
        ' The reader is closed here so the shared connection is free for later commands on it.
        reader.Close()
        reader.Dispose()
    End Sub

    Private Sub BW1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BW1.ProgressChanged
        ProgressBar1.Value = ProgressBar1.Maximum
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

    Private Sub BW1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW1.RunWorkerCompleted
        ' Runs on the UI thread only after DoWork has added every name, so the combo gets the
        ' finished collection.
        KelompokCombo.AutoCompleteCustomSource = dataKelompok
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        BWExpor.WorkerReportsProgress = True
        BWExpor.WorkerSupportsCancellation = True
        ' The count shown is the size of the table last loaded by KelompokCombo_Validated, not of
        ' the grid that is exported.
        Total = masterbrg.MBTable.Rows.Count
        If MessageBox.Show(String.Format("Anda Akan Meng-Ekspor Sejumlah {0} Data Ke Excel", Total), "Ekspor Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim ds As New DataSet2
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FileName = SaveFileDialog1.FileName
            Else
                FileName = ""
            End If

            ' A cancelled save dialog leaves FileName empty, so no export starts.
            If FileName.Length > 0 Then
                Me.Cursor = Cursors.WaitCursor
                ' The combo stays disabled while exporting so the grid cannot be reloaded
                ' mid-write; BWExpor_RunWorkerCompleted enables it again.
                KelompokCombo.Enabled = False
                BWExpor.RunWorkerAsync(Total)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Runs on the BWImpor worker thread, so it reports through BWImpor.ReportProgress and any
    ''' exception reaches BWImpor_RunWorkerCompleted as e.Error.
    ''' </summary>
    Sub Impor(ImporFile As String)

        Dim StartP As String = StartPath()

        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Try
            Dim xlWorkbook As Microsoft.Office.Interop.Excel.Workbook
            xlWorkbook = xlApp.Workbooks.Open(ImporFile)
            Dim xlWorksheet As Microsoft.Office.Interop.Excel.Worksheet = xlWorkbook.Worksheets(1)


            Dim xlRowCount As Integer = 1
            Dim xlColCount As Integer = 1
            Dim xlkolom As Integer = 1
            Dim nilaiKONV As String

            ' First pass only counts rows: it starts at row 2 (row 1 is the header) and stops at
            ' the first column A cell that is not non-empty text, leaving xlRowCount on that
            ' stopping row.
            Do
                xlRowCount = xlRowCount + 1

                Dim dataKONV As Microsoft.Office.Interop.Excel.Range
                dataKONV = xlWorksheet.Cells(xlRowCount, 1)

                ' A numeric or empty cell makes TryCast return Nothing, which VB treats as equal
                ' to "", so such a cell ends the scan just like a blank one.
                nilaiKONV = TryCast(dataKONV.Value(), String)

                If nilaiKONV = "" Then
                    Exit Do
                End If
            Loop

            ' Second pass walks the same rows again with its own counter and stops under the same
            ' column A rule.
            Do While True
                xlColCount = xlColCount + 1
                Dim dataKONV As Microsoft.Office.Interop.Excel.Range = xlWorksheet.Cells(xlColCount, 1)
                Dim dataKelom As Microsoft.Office.Interop.Excel.Range = xlWorksheet.Cells(xlColCount, 4)
                Dim dataBeli As Microsoft.Office.Interop.Excel.Range = xlWorksheet.Cells(xlColCount, 5)
                Dim dataPlist As Microsoft.Office.Interop.Excel.Range = xlWorksheet.Cells(xlColCount, 7)
                Dim dataJual1 As Microsoft.Office.Interop.Excel.Range = xlWorksheet.Cells(xlColCount, 9)
                Dim dataJual2 As Microsoft.Office.Interop.Excel.Range = xlWorksheet.Cells(xlColCount, 11)
                Dim dataJual3 As Microsoft.Office.Interop.Excel.Range = xlWorksheet.Cells(xlColCount, 13)


                nilaiKONV = TryCast(dataKONV.Value(), String)
                If nilaiKONV = "" Then
                    Exit Do
                End If


                ' Each numeric cell goes through Int, which drops the fractional part before the
                ' value is placed in the SET list. Only the item code in the WHERE clause is
                ' escaped.
                Dim exporQ As String = Con1.UpdateSQL(String.Format("hargabeli='{0}',pricelist='{1}',hargajual='{2}',hargajualp1='{3}',hargajualp2='{4}',
                                        hargajualp4='{5}'", Int(dataBeli.Value()), Int(dataKelom.Value()), Int(dataJual2.Value()), Int(dataPlist.Value()),
                                                      Int(dataJual1.Value()), Int(dataJual3.Value())), "masterbrg", String.Format("kodebrg='{0}'", MySqlHelper.EscapeString(nilaiKONV)))

                Dim sqlQ2 As New MySqlCommand
                sqlQ2.CommandText = exporQ
                sqlQ2.Connection = Con1.MySqlKoneksi


                sqlQ2.Prepare()
                sqlQ2.ExecuteNonQuery()
                ' Progress is rows done over data rows: if column A is filled on rows 2 to 11,
                ' xlRowCount ends at 12, giving 10 rows, and row 2 reports 1 / 10 * 100 = 10.
                BWImpor.ReportProgress((xlColCount - 1) / (xlRowCount - 2) * 100, xlColCount - 1)
            Loop

            xlWorkbook.Save()
            xlWorkbook.Saved = True
        Finally
            xlApp.Quit()
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Progress reporting must be enabled before RunWorkerAsync, or Impor's ReportProgress
        ' calls would throw.
        BWImpor.WorkerReportsProgress = True
        BWImpor.WorkerSupportsCancellation = True
        Dim importfile As String = ""
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            importfile = OpenFileDialog1.FileName
        End If
        If importfile <> "" Then
            BWImpor.RunWorkerAsync(importfile)
        End If

    End Sub

    Private Function SafeString(Xtring As Object) As String
        ' Maps database nulls from the item table to empty strings so the grid cells receive text.
        Return If(IsDBNull(Xtring), String.Empty, Xtring.ToString())
    End Function

    Private Sub KelompokCombo_Validated(sender As Object, e As EventArgs) Handles KelompokCombo.Validated
        Dim i As Integer

        ' Only group text longer than two characters triggers a reload; shorter text leaves the
        ' grid unchanged.
        If KelompokCombo.TextLength > 2 Then
            DataGridView1.Rows.Clear()
            masterbrg.KGrabBarang(KelompokCombo.Text, True)
            Dim a As DataRow() = masterbrg.MBTable.Select()
            For i = 0 To a.Count - 1
                ' Thirteen cells per row: code, name, group, price list, buy price, then each sale
                ' price preceded by a literal 0 column.
                DataGridView1.Rows.Add(New String() {SafeString(a(i)("Kode Barang")), SafeString(a(i)("Nama")), SafeString(a(i)("Kelompok")), SafeString(a(i)("Price List")), SafeString(a(i)("Harga Beli")), 0, SafeString(a(i)("Harga Jual1")), 0, SafeString(a(i)("Harga Jual2")), 0, SafeString(a(i)("Harga Jual3")), 0, SafeString(a(i)("Harga Jual4"))})
            Next
        End If
    End Sub

    Sub DGVToExcel(DGV As DataGridView, Filename As String)
        ' Nothing is written for an empty grid; BWExpor_RunWorkerCompleted then shows the no-data
        ' warning instead of success.
        If DGV.Columns.Count = 0 Or DGV.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim DS As New DataSet
        DS.Tables.Add()

        For i As Integer = 0 To DGV.ColumnCount - 1
            ' Header texts become DataTable column names, so two grid columns with the same header
            ' would make Columns.Add throw.
            DS.Tables(0).Columns.Add(DGV.Columns(i).HeaderText)
        Next

        For i As Integer = 0 To DGV.RowCount - 1
            Dim dr As DataRow = DS.Tables(0).NewRow
            For j As Integer = 0 To DGV.Columns.Count - 1
                dr(j) = DGV.Rows(i).Cells(j).Value
            Next
            DS.Tables(0).Rows.Add(dr)
        Next


        Dim ExcelObj As New Microsoft.Office.Interop.Excel.Application
        Try
            Dim Bookobj As Microsoft.Office.Interop.Excel.Workbook = ExcelObj.Workbooks.Add
            Dim Sheetobj As Microsoft.Office.Interop.Excel.Worksheet
            Sheetobj = Bookobj.ActiveSheet


            Dim dt As DataTable = DS.Tables(0)
            Dim colIndex As Integer = 0
            Dim RowIndex As Integer = 0

            For Each dc As DataColumn In dt.Columns
                colIndex = colIndex + 1
                ' Row 1 of the sheet holds the headers; data rows start at row 2, hence RowIndex +
                ' 1 below.
                ExcelObj.Cells(1, colIndex) = dc.ColumnName
            Next

            For Each dr As DataRow In dt.Rows
                RowIndex = RowIndex + 1
                colIndex = 0
                For Each dc As DataColumn In dt.Columns
                    colIndex = colIndex + 1
                    If colIndex = 1 Then
                        ' The leading apostrophe makes Excel keep the first column (the item code)
                        ' as text, so codes such as leading-zero numbers are not converted.
                        ExcelObj.Cells(RowIndex + 1, colIndex) = "'" & dr(dc.ColumnName)
                    Else
                        ExcelObj.Cells(RowIndex + 1, colIndex) = dr(dc.ColumnName)
                    End If

                Next
                ' Reports the percentage of rows written plus the row number, which
                ' BWExpor_ProgressChanged shows in ImporLabel.
                BWExpor.ReportProgress(Convert.ToInt32(RowIndex / dt.Rows.Count * 100), RowIndex)
            Next

            Sheetobj.Columns.AutoFit()


            Dim williwrite As String = Filename
            Dim cannotwrite As Boolean = False
            Try
                Dim yeswrite As System.IO.FileStream = System.IO.File.OpenWrite(williwrite)
                yeswrite.Close()
            Catch ex As Exception
                cannotwrite = False
            End Try
            ' An existing file is deleted first so SaveAs writes to a free path instead of meeting
            ' an existing file.
            If System.IO.File.Exists(williwrite) Then
                System.IO.File.Delete(williwrite)
            End If

            Bookobj.SaveAs(williwrite)

            ' On success the saved workbook is reopened and Excel is made visible, and Exit Sub
            ' leaves before the Catch block, so the user keeps that instance.
            ExcelObj.Workbooks.Open(williwrite)
            ExcelObj.Visible = True

            Exit Sub
        Catch
            ExcelObj.DisplayAlerts = False
            ExcelObj.Quit()
            Throw
        End Try


    End Sub

    Private Sub BWExpor_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BWExpor.DoWork
        DGVToExcel(DataGridView1, FileName)
    End Sub

    Private Sub BWExpor_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWExpor.RunWorkerCompleted
        Cursor = Cursors.Default
        KelompokCombo.Enabled = True
        ' Checks run in order: an error wins, then an empty grid (DGVToExcel exits early on it),
        ' and only then is success reported.
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "Ekspor Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf DataGridView1.Columns.Count = 0 Or DataGridView1.Rows.Count = 0 Then
            MessageBox.Show("Tidak Ada Data Yang Di Ekspor", "Ekspor Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            MessageBox.Show(String.Format("Data Sudah Di Ekspor di {0}", FileName), "Ekspor Data", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Resets the shared bar so the next worker starts from zero.
        ProgressBar1.Value = 0

    End Sub

    Private Sub BWExpor_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BWExpor.ProgressChanged
        ProgressBar1.Value = ProgressBar1.Maximum
        ProgressBar1.Value = e.ProgressPercentage
        ImporLabel.Text = String.Format("Jumlah Data Ekspor :{0}", e.UserState)
    End Sub

    Private Sub BWImpor_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BWImpor.DoWork
        ' The argument is the path chosen in Button1_Click.
        Impor(e.Argument)
    End Sub

    Private Sub BWImpor_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BWImpor.ProgressChanged
        ProgressBar1.Value = ProgressBar1.Maximum
        ProgressBar1.Value = e.ProgressPercentage
        ImporLabel.Text = String.Format("Jumlah Data Impor :{0}", e.UserState)

    End Sub

    Private Sub BWImpor_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWImpor.RunWorkerCompleted
        ' The bar is cleared first so a failed import does not leave it part-filled.
        ProgressBar1.Value = 0
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "Konfirmasi Impor", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("Impor Data Telah Berhasil DiLakukan", "Konfirmasi Impor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub KelompokCombo_TextChanged(sender As Object, e As EventArgs) Handles KelompokCombo.TextChanged

    End Sub
End Class

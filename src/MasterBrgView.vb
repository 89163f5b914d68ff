' Shows one of several local RDLC reports in ReportViewer1, chosen at load by the form's caption:
' the item list, a purchase note copied from InfoBeliForm's grids, or the items with negative
' stock at one location. A location number picks both the StokN column of masterbrg and the
' kartustokN card table, and LokasiCombo's index plus one is that same number. Each report method
' fills a fresh raltetroDS table and binds it to the report as DataSet1. Button1 recomputes the
' running card balances of negatively stocked items at the chosen location, writes each final
' balance back to masterbrg, and then reloads the negative-stock report for that location.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class MasterBrgView
    Dim Mdata As New Mysql_class
    ''' <summary>
    ''' Location number that StokMin formats into its column names; it starts as the company's
    ''' idToko and Button1 replaces it with the combo's location.
    ''' </summary>
    Dim IDtoko As Integer

    ''' <summary>
    ''' Fills LokasiCombo with "alias|stok" entries ordered by stok and preselects the entry at
    ''' idToko minus one, so combo position N-1 stands for location N; for example, idToko 2 selects
    ''' the second entry.
    ''' </summary>
    Private Sub LokasiStok()
        Dim dt As New DataTable
        dt.Load(MySqlHelper.ExecuteReader(varConString, "select concat(alias,'|',stok) dlokasi from stok_alias order by stok"))

        For i As Integer = 0 To dt.Rows.Count - 1
            LokasiCombo.Items.Add(dt(i)(0))
        Next

        LokasiCombo.SelectedIndex = Mdata.Company.idToko - 1
    End Sub

    Private Sub MasterBrgView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IDtoko = Mdata.Company.idToko
        LokasiStok()
        ReportViewer1.RefreshReport()

        ' The report is chosen by the form's caption, and a caption that matches none of these
        ' cases loads no report.
        Select Case Me.Text
            Case "Master Barang"
                MasterBrg()
            Case "Nota Pembelian", "Retur Pembelian"
                NotaBeli()
            Case "Stok Minus"
                StokMin()
            Case "Omzet Customer"
                OmzetCustomer()
        End Select
    End Sub

    Private Sub OmzetCustomer()

    End Sub

    Private Sub StokMin()
        Dim dt As New DataTable
        ' IDtoko is formatted into the column name, so with IDtoko 3 the query returns Stok3 and
        ' keeps only rows where Stok3 is below zero.
        Dim comm As New MySqlCommand(String.Format("Select Kodebrg,Namabrg,Satuan,Stok{0} From Masterbrg Where Stok{1}<0 order by Namabrg", IDtoko, IDtoko), Mdata.MySqlKoneksi)
        Dim dS As New raltetroDS
        Dim dA As New MySqlDataAdapter(comm)
        dA.Fill(dt)

        Dim drow As DataRow

        ' Copies the four columns by position into the typed StokMinus table, which the report
        ' reads as DataSet1.
        For i As Integer = 0 To dt.Rows.Count - 1
            drow = dS.Tables("StokMinus").NewRow
            drow(0) = dt(i)(0)
            drow(1) = dt(i)(1)
            drow(2) = dt(i)(2)
            drow(3) = dt(i)(3)

            dS.Tables("StokMinus").Rows.Add(drow)
        Next

        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\Report_Minus.rdlc"
            .LocalReport.DataSources.Clear()
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dS.Tables("StokMinus")))
            .DocumentMapCollapsed = True
            .SetDisplayMode(DisplayMode.PrintLayout)
        End With
    End Sub
    ''' <summary>
    ''' Builds one Pembelian row per line of InfoBeliForm.DGV2. Columns 0 to 3 repeat the header
    ''' values from cells 0, 1, 2 and 4 of DGV1's current row, and columns 4 to 10 take cells 0 to 6
    ''' of the line, so DGV1 needs a current row whenever DGV2 has lines.
    ''' </summary>
    Private Sub NotaBeli()
        Dim INI1 As DataRow
        Dim dS As New raltetroDS
        With InfoBeliForm
            For i As Integer = 0 To .DGV2.Rows.Count - 1
                INI1 = dS.Tables("Pembelian").NewRow
                INI1(0) = .DGV1.Rows(.DGV1.CurrentRow.Index).Cells(0).Value
                INI1(1) = .DGV1.Rows(.DGV1.CurrentRow.Index).Cells(1).Value
                INI1(2) = .DGV1.Rows(.DGV1.CurrentRow.Index).Cells(2).Value
                INI1(3) = .DGV1.Rows(.DGV1.CurrentRow.Index).Cells(4).Value
                INI1(4) = .DGV2.Rows(i).Cells(0).Value
                INI1(5) = .DGV2.Rows(i).Cells(1).Value
                INI1(6) = .DGV2.Rows(i).Cells(2).Value
                INI1(7) = .DGV2.Rows(i).Cells(3).Value
                INI1(8) = .DGV2.Rows(i).Cells(4).Value
                INI1(9) = .DGV2.Rows(i).Cells(5).Value
                INI1(10) = .DGV2.Rows(i).Cells(6).Value
                dS.Tables("Pembelian").Rows.Add(INI1)
            Next
        End With

        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\Report_NotaBeli.rdlc"
            .LocalReport.DataSources.Clear()
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dS.Tables("pembelian")))
            .DocumentMapCollapsed = True
            .SetDisplayMode(DisplayMode.PrintLayout)
        End With
    End Sub

    ''' <summary>
    ''' Loads every item with its selling price, first discount and all three location stocks,
    ''' merges them into the dataset's first table, and binds the table named masterbrg to the
    ''' report.
    ''' </summary>
    Private Sub MasterBrg()
        Dim dt As New DataTable
        Dim komen As New MySqlCommand
        Dim dS As New raltetroDS

        komen.CommandText = "SELECT kodebrg, namabrg, satuan, hargajual, diskon1, stok1, stok2, stok3
                    FROM masterbrg"
        komen.Connection = Mdata.MySqlKoneksi
        Dim dA As New MySqlDataAdapter(komen)
        dA.Fill(dt)

        dt.TableName = "masterbrg"
        dS.Tables(0).Merge(dt)

        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Masterbarang.rdlc"
            .LocalReport.DataSources.Clear()
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dS.Tables("masterbrg")))
            .DocumentMapCollapsed = True
            .SetDisplayMode(DisplayMode.PrintLayout)
        End With
    End Sub

    Private Sub Cetak()
        Dim objReportMakers As New LocalReport
        objReportMakers.ReportPath = Application.StartupPath & "\Report\Report_kartustok.rdlc"
    End Sub

    Private Sub MasterBrgView_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposing on close releases the form together with its viewer and loaded report data.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the card balances of every item whose stock at the chosen location is negative,
    ''' then makes that location current and shows its negative-stock report.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Combo index 0 is location 1, which matches the StokN and kartustokN numbering.
        Dim lksidx As Integer = LokasiCombo.SelectedIndex + 1
        Dim q As String = String.Format("Select Kodebrg From Masterbrg Where Stok{0}<0 order by Namabrg", lksidx)
        Dim dt As New DataTable

        dt.Load(MySqlHelper.ExecuteReader(varConString, q))

        If dt.Rows.Count > 0 Then
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim kodebrg As String = dt(i)(0)
                Dim dr As New DataTable
                dr.Rows.Clear()
                ' Card rows are read in id order, and that order fixes how the balances are
                ' chained.
                dr.Load(MySqlHelper.ExecuteReader(varConString, String.Format("select id,masuk,keluar,saldo from kartustok{0} where kodebrg=@kodebrg order by id", lksidx), New MySqlParameter("kodebrg", kodebrg)))
                ' An item with no card rows at this location has no chain to rebuild.
                If dr.Rows.Count = 0 Then Continue For
                Dim idxawal As Double = dr(0)("id")

                '----Saldo Awal
                Dim SaldoP As New MySqlParameter("saldo", dr(0)("masuk") - dr(0)("keluar")) 'Saldo Awal
                MySqlHelper.ExecuteNonQuery(varConString, String.Format("update kartustok{0} set saldo=@saldo where id={1}", lksidx, idxawal), SaldoP)

                '----Saldo Berikutnya
                Dim saldobaru As Double = dr(0)("masuk") - dr(0)("keluar")
                Dim saldolama As Double = 0
                For s As Integer = 1 To dr.Rows.Count - 1
                    Dim idx As Double = dr(s)("id")
                    Dim masuk As Double = dr(s)("masuk")
                    Dim keluar As Double = dr(s)("keluar")

                    ' The previous row's balance is read back from the table, where the previous
                    ' pass (or the first-row update) has just written it.
                    Dim drsaldo = MySqlHelper.ExecuteDataRow(varConString, String.Format("select saldo from kartustok{0} where id={1}", lksidx, dr(s - 1)("id")))
                    saldolama = drsaldo(0)
                    ' A row with masuk above zero adds only masuk, and keluar is subtracted only
                    ' when masuk is zero or less. For example, rows (10,0), (0,3) and (5,0) give
                    ' balances 10, 7 and 12.
                    If masuk > 0 Then
                        saldobaru = saldolama + masuk
                    Else
                        saldobaru = saldolama - keluar
                    End If
                    Dim P As New MySqlParameter("saldo", saldobaru)
                    MySqlHelper.ExecuteNonQuery(varConString, String.Format("update kartustok{0} set saldo=@saldo where id={1}", lksidx, idx), P)
                Next


                ' After the loop, saldobaru holds the last row's balance (12 in the example), or
                ' the first row's balance when there is only one row. That value becomes the
                ' item's stock at this location.
                Dim hitung As New MySqlParameter("saldo", saldobaru)
                MySqlHelper.ExecuteNonQuery(varConString, String.Format("update masterbrg set stok{0}=@saldo where kodebrg=@kodebrg", lksidx), hitung, New MySqlParameter("kodebrg", kodebrg))
            Next
        End If


        ' StokMin reads IDtoko, so it is set first so that the report shows the negatives for the
        ' location just rebuilt.
        IDtoko = lksidx
        StokMin()
        ReportViewer1.RefreshReport()
    End Sub
End Class

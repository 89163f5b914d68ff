Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
''' <summary>
''' Lists items whose latest stock-card balance differs from the master stock for the chosen
''' location.
''' </summary>
Public Class SelisihStokForm
    Dim Mdata As New Mysql_class
    Private IDtoko As Integer
    Private Sub LokasiStok()
        Dim DR As MySqlDataReader
        Dim DT As New DataTable
        ' Each entry reads "alias|stok" in stok order; Button1_Click turns index 0 into location
        ' 1, so locations are taken to be numbered 1, 2, 3 in that order.
        DR = MySqlHelper.ExecuteReader(varConString, "select concat(alias,'|',stok) dlokasi from stok_alias order by stok")
        DT.Load(DR)
        For c = 0 To DT.Rows.Count - 1
            LokasiCombo.Items.Add(DT(c)(0))
        Next
        ' This preselects the company's own store: idToko 1 selects index 0.
        LokasiCombo.SelectedIndex = Mdata.Company.idToko - 1
    End Sub

    Private Sub SelisihStokForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LokasiStok()
    End Sub
    Private Sub ViewReport(ByVal Lokasi As Integer)
        Dim DT As New DataTable
        ' The location number is spliced into table and column names, e.g. kartustok2 and stok2.
        ' MAX(id) per kodebrg picks each item's latest card row. An item with saldo 5 and stok2 3
        ' is listed; one with 3 and 3 is not.
        Dim DACmd As New MySqlCommand($"SELECT a.kodebrg,b.namabrg,a.saldo,b.stok{Lokasi} FROM kartustok{Lokasi} a INNER JOIN 
                masterbrg b ON a.kodebrg=b.kodebrg WHERE a.Id IN (SELECT MAX(id) FROM kartustok{Lokasi} GROUP BY kodebrg) AND 
                a.saldo<> b.stok{Lokasi}", Mdata.MySqlKoneksi)
        Dim ds As raltetroDS = New raltetroDS
        Dim da As MySqlDataAdapter

        da = New MySqlDataAdapter(DACmd)
        da.Fill(DT)
        ' Columns are copied by position: code, name, card balance, master stock.
        For Each DOW As DataRow In DT.Rows
            Dim DRO As DataRow
            DRO = ds.Tables("selisih").NewRow()
            DRO(0) = DOW(0)
            DRO(1) = DOW(1)
            DRO(2) = DOW(2)
            DRO(3) = DOW(3)
            ds.Tables("selisih").Rows.Add(DRO)
        Next


        With Me.ReportViewer1
            .ProcessingMode = ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\rptSelisih.rdlc"
            .LocalReport.DataSources.Clear()
            ' "DataSet1" must match the dataset name inside rptSelisih.rdlc or the report gets no
            ' rows.
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables("selisih")))
            .DocumentMapCollapsed = True
            .SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            .RefreshReport()
        End With
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ViewReport(LokasiCombo.SelectedIndex + 1)
    End Sub
End Class

Imports MySql.Data.MySqlClient
Public Class KartuStok2
    ''' <summary>
    ''' Zero-based index into LokasiCombo, taken from the company's one-based idToko when the form
    ''' loads.
    ''' </summary>
    Dim idLokasi As Integer
    ''' <summary>
    ''' Created on Load, and its connection is closed in FormClosing when the user confirms.
    ''' </summary>
    Dim Mdata As Mysql_class
    Dim DStok As New DataTable
    ''' <summary>
    ''' Backs DataGridView1; ViewBarang clears and refills it.
    ''' </summary>
    Dim DBarang As New DataTable
    Dim RecPosisi As Decimal = 0

    ''' <summary>
    ''' Shows the stock card for one item code over the picked period, then binds it to the local
    ''' report.
    ''' </summary>
    Sub ViewStok(ByVal KodeBarang As String)
        DStok.Rows.Clear()
        ' Starting at 00:00 takes in rows from the first minute of the chosen start day.
        Dim Awal As String = AwalDT.Value.ToString("yyyy-MM-dd 00:00")
        ' Ending at 23:59 takes in rows up to the last minute of the chosen end day.
        Dim Akhir As String = AkhirDT.Value.ToString("yyyy-MM-dd 23:59")

        Dim CMD As New MySqlCommand
        ' The table suffix is the location index plus one, so index 0 reads kartustok1 and index 2
        ' reads kartustok3.
        CMD.CommandText = String.Format("Select noreferensi,tgl as Tangg,a.kodebrg, b.namabrg ,masuk as Masuk,keluar as Keluar,saldo as Saldo from kartustok{0}  a 
                      inner join masterbrg b on a.kodebrg=b.kodebrg  where (tgl Between  @awal and @akhir) and a.kodebrg=@kode  ", LokasiCombo.SelectedIndex + 1)

        Dim rd As MySqlDataReader = MySqlHelper.ExecuteReader(varConString, CMD.CommandText, New MySqlParameter("awal", Awal), New MySqlParameter("akhir", Akhir), New MySqlParameter("kode", KodeBarang))
        DStok.Load(rd)
        ' A new dataset on each call keeps rows from a previously viewed item out of the report.
        Dim DS As New raltetroDS
        DS.Tables("KartuStok").Rows.Clear()

        For i = 0 To DStok.Rows.Count - 1
            Dim itemRow = DS.Tables("KartuStok").NewRow()

            ' The period bounds are repeated on every row so the report can print them.
            itemRow("PeriodeAwal") = AwalDT.Value
            itemRow("PeriodeAkhir") = AkhirDT.Value
            itemRow("KodeBrg") = DStok(i)("Kodebrg")
            itemRow("NamaBrg") = DStok(i)("Namabrg")
            itemRow("Masuk") = DStok(i)("Masuk")
            itemRow("Keluar") = DStok(i)("Keluar")
            itemRow("Saldo") = DStok(i)("Saldo")
            itemRow("NoReferensi") = DStok(i)("NoReferensi")
            itemRow("Tgl") = DStok(i)("Tangg")


            DS.Tables("KartuStok").Rows.Add(itemRow)


        Next
        With ReportViewer1
            .ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\Report_KartuStok.rdlc"
            .LocalReport.DataSources.Clear()
            ' "DataSet1" must match the dataset name declared inside the rdlc file, or the report
            ' finds no data.
            .LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DS.Tables("KartuStok")))
            .DocumentMapCollapsed = True

            .SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        End With
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub PeriodeBtn_Click(sender As Object, e As EventArgs) Handles PeriodeBtn.Click
        Me.Cursor = Cursors.WaitCursor

        ' Fills DBarang with the items whose last card balance differs from stok1.
        ViewBarang()
        DataGridView1.DataSource = DBarang

        ' Columns follow ViewBarang's select order, so column 1 is namabrg and column 2 is saldo.
        DataGridView1.Columns(1).Width = 200
        DataGridView1.Columns(2).Width = 150


        Me.Cursor = Cursors.Default
    End Sub

    Private Sub KartuStokForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mdata = New Mysql_class

        ' An idToko of 1 selects index 0, the first location.
        idLokasi = Mdata.Company.idToko - 1
        LokasiCombo.SelectedIndex = idLokasi

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' Cell 0 holds kodebrg, so entering any cell of a row shows that item's card.
        ViewStok(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(0).Value)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' FormClosing asks for the confirmation and disposes.
        Me.Close()
    End Sub

    Private Sub KartuStokForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No sets e.Cancel, which keeps the form open with its connection intact.
        If MessageBox.Show("Tutup Form", "Konfirmsi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Mdata.CloseKoneksi()
            Me.Dispose()
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub FilterTxt_TextChanged(sender As Object, e As EventArgs)
        ' Stopping and restarting the timer delays the reload until typing pauses for one
        ' interval.
        Timer1.[Stop]()
        Dim pos As Integer = 0
        Timer1.Start()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        PeriodeBtn.PerformClick()
        ' Stopping here makes each start of the timer cause a single reload.
        Timer1.[Stop]()

    End Sub


    Private Sub ButtonApply_Click(sender As Object, e As EventArgs) Handles ButtonApply.Click
        ' Copies each grid row's saldo into masterbrg.stok1, so after a reload those items no
        ' longer differ and leave the list.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Dim kode As String = DataGridView1.Item(0, i).Value
            Dim stok As Double = DataGridView1.Item(2, i).Value
            Dim Param() As MySqlParameter = {New MySqlParameter("stok1", stok), New MySqlParameter("kode", kode)}
            MySqlHelper.ExecuteNonQuery(varConString, "update masterbrg set stok1=@stok1 
                                        where kodebrg=@kode", Param)
        Next
        MessageBox.Show("Stok Telah Di sinkron")
    End Sub

    ''' <summary>
    ''' The rows are loaded into DBarang before this returns, so callers can use them at once.
    ''' </summary>
    Sub ViewBarang(Optional ByVal Kodebarang As String = "", Optional ByVal NamaBarang As String = "", Optional ByVal Kelompok As String = "")
        DBarang.Rows.Clear()
        ' The subquery picks the highest id per kodebrg in kartustok1, so only each item's latest
        ' card row is compared. For example, with rows 5 and 9 for one code, row 9's saldo of 12
        ' against a stok1 of 10 lists the item.
        Dim SQL As String = "SELECT a.kodebrg,b.namabrg,a.saldo,b.stok1 FROM kartustok1 a INNER JOIN masterbrg b ON a.kodebrg=b.kodebrg 
WHERE  a.Id IN (SELECT MAX(id) FROM kartustok1 GROUP BY kodebrg) AND a.saldo<>b.stok1"

        DBarang.Load(MySqlHelper.ExecuteReader(varConString, SQL))
    End Sub


End Class

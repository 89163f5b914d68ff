' A stock-card viewer: it lists items from masterbrg in a grid, and when a row is entered it shows
' that item's ledger from a per-location kartustok table in a local RDLC report. Typing in the
' filter box restarts Timer1, whose tick clicks PeriodeBtn to reload the grid, so searching waits
' for a pause in typing. HitungUlangBtn rebuilds the running balances of the selected item's
' ledger and writes the final balance back to masterbrg.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Data.OleDb

Public Class KartuStokForm
    Dim idLokasi As Integer
    Private Mdata As Mysql_class
    ''' <summary>
    ''' Ledger rows for the current item; refilled on each ViewStok call and then copied into the
    ''' report's table.
    ''' </summary>
    Dim DStok As New DataTable
    ''' <summary>
    ''' Item list bound to DataGridView1; it is cleared and reloaded by ViewBarang.
    ''' </summary>
    Dim DBarang As New DataTable
    Dim RecPosisi As Decimal = 0
    ''' <summary>
    ''' Fills LokasiCombo with "alias|stok" strings ordered by stok, so a combo index lines up with
    ''' the stok number only while stok values run 1, 2, 3 and so on.
    ''' </summary>
    Private Sub LokasiStok()
        Dim DL As New DataTable
        DL.Load(MySqlHelper.ExecuteReader(varConString, "select concat(alias,'|',stok) dlokasi from stok_alias order by stok"))
        For i = 0 To DL.Rows.Count - 1
            LokasiCombo.Items.Add(DL(i)(0))
        Next
        ' Preselects the store's location, assuming idToko 1 sits at index 0.
        LokasiCombo.SelectedIndex = Mdata.Company.idToko - 1
    End Sub
    ''' <summary>
    ''' Public so other code can open the card for a given item code; each call rebuilds the report
    ''' from scratch.
    ''' </summary>
    Public Sub ViewStok(KodeBarang As String)
        DStok.Rows.Clear()
        Dim T1 As String = AwalDT.Value.ToString("2018-01-01 00:00")
        Dim T2 As String = AkhirDT.Value.ToString("yyyy-MM-dd 23:59")
        Dim ST As New MySqlCommand
        ST.CommandText = String.Format("Select noreferensi,tgl as Tangg,a.kodebrg, b.namabrg ,masuk as Masuk,keluar as Keluar,saldo as Saldo from kartustok{0}  a 
                      inner join masterbrg b on a.kodebrg=b.kodebrg  where (tgl Between  @awal and @akhir) and a.kodebrg=@kode  ", Microsoft.VisualBasic.Right(LokasiCombo.Text, 1))
        DStok.Load(MySqlHelper.ExecuteReader(varConString, ST.CommandText, New MySqlParameter("awal", T1), New MySqlParameter("akhir", T2), New MySqlParameter("kode", KodeBarang)))
        Dim DsSJ As New raltetroDS
        DsSJ.Tables("KartuStok").Rows.Clear()

        ' Copies each row into the typed dataset table, because the RDLC binds to the KartuStok
        ' schema rather than to the raw query columns.
        For i = 0 To DStok.Rows.Count - 1
            Dim DRow As DataRow = DsSJ.Tables("KartuStok").NewRow
            DRow("PeriodeAwal") = AwalDT.Value
            DRow("PeriodeAkhir") = AkhirDT.Value
            DRow("KodeBrg") = DStok(i).Item("Kodebrg")
            DRow("NamaBrg") = DStok(i).Item("Namabrg")
            DRow("Masuk") = DStok(i).Item("Masuk")
            DRow("Keluar") = DStok(i).Item("Keluar")
            DRow("Saldo") = DStok(i).Item("Saldo")
            DRow("NoReferensi") = DStok(i).Item("NoReferensi")
            DRow("Tgl") = DStok(i).Item("Tangg")
            DsSJ.Tables("KartuStok").Rows.Add(DRow)
        Next
        With ReportViewer1
            .ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\Report_KartuStok.rdlc"
            .LocalReport.DataSources.Clear()
            ' "DataSet1" must match the dataset name defined inside Report_KartuStok.rdlc, or the
            ' report shows no data.
            .LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", DsSJ.Tables("KartuStok")))
            .DocumentMapCollapsed = True
            .SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        End With
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Passes the same filter text as code, name and group, so one box searches all three.
    ''' </summary>
    Private Sub PeriodeBtn_Click(sender As Object, e As EventArgs) Handles PeriodeBtn.Click
        Cursor = Cursors.WaitCursor
        ViewBarang(FilterTxt.Text, FilterTxt.Text, FilterTxt.Text)
        DataGridView1.DataSource = DBarang
        ' Columns 3 to 5 are StokToko, StokRmh and StokDmg, following the column order of the
        ' ViewBarang select.
        For i = 3 To 5
            DataGridView1.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView1.Columns(i).Width = 70
        Next
        DataGridView1.Columns(1).Width = 200
        DataGridView1.Columns(2).Width = 150
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Mdata must exist before LokasiStok, which reads Mdata.Company.
    ''' </summary>
    Private Sub KartuStokForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mdata = New Mysql_class
        LokasiStok()

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' Cell 0 holds KodeBrg; because this runs on every cell entry, moving across the grid
        ' reloads the report each time.
        ViewStok(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(0).Value)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MessageBox.Show("Tutup Form", "Konfirmsi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Me.Dispose()
        End If
    End Sub

    Private Sub KartuStokForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If MessageBox.Show("Tutup Form", "Konfirmsi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Mdata.CloseKoneksi()
            Me.Dispose()
        Else
            e.Cancel = True

        End If
    End Sub

    ''' <summary>
    ''' Stopping and restarting the timer on each keystroke delays the reload until typing pauses
    ''' for one interval.
    ''' </summary>
    Private Sub FilterTxt_TextChanged(sender As Object, e As EventArgs) Handles FilterTxt.TextChanged
        Timer1.Stop()
        Dim RPosisi As Integer = 0
        Timer1.Start()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Stops the timer after one reload so the search does not repeat until the text changes again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        PeriodeBtn.PerformClick()
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Recomputes saldo row by row in id order for the selected item, at the location given by the
    ''' combo index plus one.
    ''' </summary>
    Private Sub HitungUlangBtn_Click(sender As Object, e As EventArgs) Handles HitungUlangBtn.Click
        Dim idtoko As Integer = LokasiCombo.SelectedIndex + 1
        Dim DSaldo As New DataTable
        If DataGridView1.CurrentCell IsNot Nothing Then

            Dim Kodebarang As String = DataGridView1(0, DataGridView1.CurrentCell.RowIndex).Value
            Dim DKartuStok As New DataTable
            DKartuStok.Rows.Clear()
            ' At least one ledger row is required, since row 0 is read directly.
            DKartuStok.Load(MySqlHelper.ExecuteReader(varConString, String.Format("select id,masuk,keluar,saldo from kartustok{0} where kodebrg=@kode order by id", idtoko), New MySqlParameter("kode", Kodebarang)))
            Dim Idawal As Double = DKartuStok(0)("id")
            ' The first row's balance is masuk minus keluar, with no carried-in opening balance.
            Dim P0 As New MySqlParameter("saldo", DKartuStok(0)("masuk") - DKartuStok(0)("keluar"))
            MySqlHelper.ExecuteNonQuery(varConString, String.Format("update kartustok{0} set saldo=@saldo where id={1}", idtoko, Idawal), P0)
            ' Seeding Saldo here means a ledger with only one row still writes that balance to
            ' masterbrg.
            Dim Saldo As Double = CDbl(P0.Value)
            Dim SaldoAwal As Double = 0
            For i = 1 To DKartuStok.Rows.Count - 1
                Dim Id As Double = DKartuStok(i).Item("id")
                Dim Masuk As Double = DKartuStok(i).Item("masuk")
                Dim Keluar As Double = DKartuStok(i).Item("keluar")
                ' The previous balance is read back from the database, that is, the value written
                ' in the previous pass.
                Dim DRser = MySqlHelper.ExecuteDataRow(varConString, String.Format("select saldo from kartustok{0} where id={1}", idtoko, DKartuStok(i - 1).Item("id")))
                SaldoAwal = DRser(0)

                ' A row is applied as either an inflow or an outflow. For example, rows (10,0),
                ' (0,3), (5,0) give balances of 10, 7 and 12.
                If Masuk > 0 Then
                    Saldo = SaldoAwal + Masuk
                Else
                    Saldo = SaldoAwal - Keluar
                End If
                Dim P2 As New MySqlParameter("saldo", Saldo)
                MySqlHelper.ExecuteNonQuery(varConString, String.Format("update kartustok{0} set saldo=@saldo where id={1}", idtoko, Id), P2)
            Next
            Dim P3 As New MySqlParameter("saldo", Saldo)
            ' The last computed balance becomes stock column stok{idtoko} in masterbrg.
            MySqlHelper.ExecuteNonQuery(varConString, String.Format("update masterbrg set stok{0}=@saldo where kodebrg=@kode", idtoko), P3, New MySqlParameter("kode", Kodebarang))
        End If
        MessageBox.Show("Hitung ulang Telah Selesai", "Hitung Ulang", MessageBoxButtons.OK)

        ReportViewer1.RefreshReport()
        ' Reloads the item grid so its stock columns show the new figure.
        PeriodeBtn.PerformClick()

    End Sub
    ''' <summary>
    ''' The rows are loaded before this returns, so callers can use them at once.
    ''' </summary>
    Public Sub ViewBarang(Optional Kodebarang As String = "",
                           Optional NamaBarang As String = "",
                           Optional Kelompok As String = "")

        DBarang.Rows.Clear()
        Dim SQ As String = "Select kodebrg As KodeBrg, namabrg As Nama, Kelompok, stok1 As StokToko, stok2 As StokRmh, 
                            stok3 as StokDmg,stok4 as StokRuko from masterbrg"
        ' With filter text "ab", the patterns are name "%ab%", code "ab%" and group "ab%"; the
        ' group alone never triggers the WHERE clause.
        If NamaBarang <> "" Or Kodebarang <> "" Then
            SQ = String.Format("{0} Where namabrg Like @nama or kodebrg Like @kode OR Kelompok Like @kelompok", SQ)
        End If
        ' Unused parameters are still passed when there is no WHERE clause.
        DBarang.Load(MySqlHelper.ExecuteReader(varConString, SQ,
                                                          New MySqlParameter("nama", "%" & NamaBarang & "%"),
                                                          New MySqlParameter("kode", Kodebarang & "%"),
                                                          New MySqlParameter("kelompok", Kelompok & "%")))

    End Sub

End Class

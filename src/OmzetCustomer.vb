' Builds a per-customer sales total report for a chosen date range and shows it in a local
' ReportViewer. Clicking PeriodeBtn runs ViewStok, which queries nota rows with kodetransaksi 1
' between the two pickers' dates and sums tagihan per customer, largest first. It then copies each
' row, with the period bounds, into the OmzetCustomer table of a fresh raltetroDS and binds that
' table to Report_Omzet.rdlc. Both the close button and the window's own close ask for
' confirmation first.
Imports Microsoft.Reporting.WinForms
Public Class OmzetCustomer

    Dim idLokasi As Integer
    Private Mdata As New Mysql_class
    Private DStok As New DataTable
    Private DBarang As New DataTable
    Private RecPosisi As Decimal = 0

    Public Sub ViewStok()
        Dim cls As New Mysql_class()
        Dim awal, akhir As String

        Dim perintah As MySql.Data.MySqlClient.MySqlCommand
        Dim adaptor As MySql.Data.MySqlClient.MySqlDataAdapter

        ' DStok is a field kept between runs, and Fill adds rows to it, so clearing first stops a
        ' second period from stacking onto the previous results.
        DStok.Rows.Clear()
        awal = AwalDT.Value.ToString("yyyy-MM-dd")
        ' The start date carries no time, so it begins at midnight; the end date gets 23:59:59 so
        ' sales on the last day fall inside BETWEEN.
        akhir = AkhirDT.Value.ToString("yyyy-MM-dd 23:59:59")

        Dim CMD As New MySql.Data.MySqlClient.MySqlCommand
        CMD.Connection = cls.MySqlKoneksi
        CMD.CommandText = "select a.customer,sum(a.tagihan) Total from nota a  where a.kodetransaksi= 1 and (tgl Between  @awal and @akhir) group by a.customer order by sum(tagihan) desc"
        CMD.Parameters.AddWithValue("@awal", awal)
        CMD.Parameters.AddWithValue("@akhir", akhir)
        perintah = CMD
        adaptor = New MySql.Data.MySqlClient.MySqlDataAdapter(perintah)
        adaptor.Fill(DStok)

        Dim Ncetak As New raltetroDS
        Dim Rcetak As DataRow
        Ncetak.Tables("OmzetCustomer").Rows.Clear()

        ' Column 0 is customer and column 1 is the summed total, in the SELECT's order; a period
        ' with no sales leaves the loop unrun and the report empty.
        For I As Integer = 0 To DStok.Rows.Count - 1
            Rcetak = Ncetak.Tables("OmzetCustomer").NewRow

            Rcetak("PeriodeAwal") = AwalDT.Value
            Rcetak("PeriodeAkhir") = AkhirDT.Value
            Rcetak("Customer") = DStok(I)(0)
            Rcetak("Total") = DStok(I)(1)


            Ncetak.Tables("OmzetCustomer").Rows.Add(Rcetak)
        Next
        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\Report_Omzet.rdlc"
            .LocalReport.DataSources.Clear()
            ' The name DataSet1 has to match the dataset name the rdlc report expects, or the
            ' report finds no data.
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", Ncetak.Tables("OmzetCustomer")))
            .DocumentMapCollapsed = True
            .SetDisplayMode(DisplayMode.PrintLayout)
        End With
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub KartuStokForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim dg As New DialogResult
        dg = MessageBox.Show("Tutup Form", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dg = DialogResult.Yes Then
            Dispose()
        End If
    End Sub

    Private Sub KartuStokForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim dg As New DialogResult
        dg = MessageBox.Show("Tutup Form", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dg = DialogResult.Yes Then
            Dispose()
        Else
            ' Answering No cancels the close, so the form stays open.
            e.Cancel = True
        End If
    End Sub

    Private Sub PeriodeBtn_Click(sender As Object, e As EventArgs) Handles PeriodeBtn.Click
        Call ViewStok()

    End Sub
End Class

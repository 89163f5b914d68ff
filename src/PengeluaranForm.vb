''' <summary>
''' Records cash-out entries for the active cashier period. On load it reads the active period and,
''' if there is one, shows the expenses already saved for it along with their total. New entries are
''' first staged in a grid as number, description, formatted amount and period. The confirm button
''' then inserts each staged row and reloads the saved list. The close button disposes the form.
''' </summary>
Public Class PengeluaranForm
    ''' <summary>
    ''' Provides the active period, the MySQL connection and the query helper used by every database
    ''' step here.
    ''' </summary>
    Private PKasir As New PeriodeKasirClass
    Private Sub PengeluaranForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PeriodeTxt.Text = PKasir.FTransaksiAktif
        If PeriodeTxt.Text <> "" Then
            LoadPengeluaran()
        Else
            MessageBox.Show("Tidak Ada Periode Aktif", "Periode Non Aktif", MessageBoxButtons.OK)
            Exit Sub
        End If
    End Sub
    Private Sub LoadPengeluaran()
        Dim strsql As String
        Dim dspengeluaran As New DataTable
        strsql = String.Format("Select keterangan,jumlah from pengeluarankasir where noperiode='{0}'", PeriodeTxt.Text)
        dspengeluaran = PKasir.CustomDt(strsql, PKasir.MySqlKoneksi)
        dgkeluar.DataSource = dspengeluaran
        Dim total As Decimal
        Try
            ' When the period has no rows, Sum returns NULL and CDec of DBNull throws, so the
            ' catch sets total to Nothing, which is zero for Decimal.
            total = CDec(MySql.Data.MySqlClient.MySqlHelper.ExecuteScalar(PKasir.MySqlKoneksi, "Select Sum(jumlah) from pengeluarankasir where noperiode=@noperiode", New MySql.Data.MySqlClient.MySqlParameter("@noperiode", PeriodeTxt.Text)))
        Catch ex As Exception
            total = Nothing
        End Try
        TotalUang.DecimalValue = total
        ' Column 0 is keterangan and column 1 is jumlah, following the select order; a 500-pixel
        ' grid gives widths of 300 and 150.
        dgkeluar.Columns(0).Width = dgkeluar.Width * 0.6
        dgkeluar.Columns(1).Width = dgkeluar.Width * 0.3
        dgkeluar.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgkeluar.Columns(1).DefaultCellStyle.Format = "N0"
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If MessageBox.Show("Lakukan Pengeluaran KAS?", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            If DGV.Rows.Count > 0 Then
                For i As Integer = 0 To DGV.Rows.Count - 1
                    ' Cell indexes follow the array built in Button1_Click: 0 is the number, 1 the
                    ' description, 2 the formatted amount and 3 the period.
                    Dim stmsql = New MySql.Data.MySqlClient.MySqlCommand("Insert Into pengeluarankasir SET noperiode=@noperiode,
                                keterangan=@keterangan,
                                jumlah=@jumlah,
                                nomor=@nomor", PKasir.MySqlKoneksi)
                    stmsql.Parameters.AddWithValue("@noperiode", DGV.Rows(i).Cells(3).Value)
                    stmsql.Parameters.AddWithValue("@keterangan", DGV.Rows(i).Cells(1).Value)
                    stmsql.Parameters.AddWithValue("@jumlah", CurrToNum(DGV.Rows(i).Cells(2).Value))
                    stmsql.Parameters.AddWithValue("@nomor", DGV.Rows(i).Cells(0).Value)
                    stmsql.Prepare()
                    stmsql.ExecuteNonQuery()
                Next
                MessageBox.Show("Pengeluaran Sudah Tersimpan", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The grid is cleared only after every insert has run, and the saved list is
                ' reloaded even when the user answers No.
                DGV.Rows.Clear()
            End If
        End If
        LoadPengeluaran()
    End Sub

    Private Sub JumlahAwalKasTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles JumlahAwalKasTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Focus()
        End If
    End Sub

    Private Sub simpan_btn_Click(sender As Object, e As EventArgs) Handles simpan_btn.Click
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The text is converted to a number for this comparison, so only positive amounts are
        ' staged.
        If JumlahAwalKasTxt.Text > 0 Then
            Dim no As Integer = 0
            ' Numbering continues from the staged count; with two rows staged, the next row is
            ' numbered 3.
            no = DGV.Rows.Count + 1
            DGV.Rows.Add(New String() {no, KeteranganTxt.Text, NumToCurr(JumlahAwalKasTxt.Text), PeriodeTxt.Text})
            Kosong()
        Else
            MessageBox.Show("Jumlah Pengeluaran Kas Harus Terisi", "Perhatian", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            JumlahAwalKasTxt.Focus()
        End If
    End Sub
    Private Sub Kosong()
        KeteranganTxt.Text = ""
        ' Resets the amount to 0 and returns focus to the description for the next entry.
        JumlahAwalKasTxt.Text = 0
        KeteranganTxt.Focus()
    End Sub

    Private Sub KeteranganTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles KeteranganTxt.KeyDown
        ' Pressing Enter on an empty description ends entry by moving focus to the close button.
        If e.KeyCode = Keys.Enter And KeteranganTxt.Text = "" Then
            simpan_btn.Focus()
        End If
    End Sub
End Class

Imports MySql.Data.MySqlClient
Public Class Info_jual_barang
    Private MData As New Mysql_class
    Dim HargaTable As New DataTable

    ''' <summary>
    ''' What the item was sold for in past sale notes (kind 1), newest first.
    ''' </summary>
    Private Sub LoadHarga()
        ' Only the rows are cleared. The columns from the first Fill stay, and later fills map
        ' onto them.
        HargaTable.Rows.Clear()
        ' The name is looked up before the price query runs. A code that is not in masterbrg
        ' leaves the label blank and the grid empty.
        NamaLabel.Text = CStr(MySqlHelper.ExecuteScalar(MData.MySqlKoneksi, "select namabrg from masterbrg where kodebrg=@kode",
                                                        New MySqlParameter("@kode", KodeTxt.Text)))
        Dim cmd As New MySqlCommand
        ' Newest first with Limit 100 keeps only the latest hundred sale lines for the item. The
        ' aliases become the grid headers.
        cmd.CommandText = "Select n.kunci as 'No.Nota', DATE_FORMAT(n.tgl,'%d-%m-%Y %H:%i') as Tanggal, n.Customer, a.qty as QTY,
            a.harga as Harga, a.diskon as 'Diskon1(%)', a.diskon1 as 'Diskon2(%)', a.jumlah as Jumlah from detailnota a
            INNER JOIN nota n ON a.kunci=n.kunci where n.kodetransaksi=1 and a.kodebrg=@kode Order By n.tgl DESC Limit 100"
        cmd.Parameters.AddWithValue("@kode", KodeTxt.Text)
        cmd.Connection = MData.MySqlKoneksi
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(HargaTable)
        DGV.DataSource = HargaTable
    End Sub

    Private Sub Info_jual_barang_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The item being entered on the sales screen, else the selected line.
        KodeTxt.Text = JualForm.KodeBarangTXT.Text
        ' Column 1 of the sales grid holds the item code. It is used only when the entry box on
        ' the sales screen is empty.
        If KodeTxt.Text = "" AndAlso JualForm.DGV.CurrentRow IsNot Nothing Then
            KodeTxt.Text = JualForm.DGV.CurrentRow.Cells(1).Value
        End If
        LoadHarga()
    End Sub

    Private Sub KodeTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles KodeTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadHarga()
        End If
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes the connection used by both queries. The close button disposes the form right after
    ''' closing it, which raises this event.
    ''' </summary>
    Private Sub Info_jual_barang_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        MData.MySqlKoneksi.Close()
    End Sub
End Class

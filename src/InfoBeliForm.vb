Imports MySql.Data.MySqlClient
''' <summary>
''' Lists the purchase notes (kind 2), or the purchase-return notes (kind 3) when Text is
''' "Retur Pembelian", with the lines of the chosen note. MasterBrgView.NotaBeli reads DGV1 cells
''' 0,1,2,4 and DGV2 cells 0-6, so the column order of both queries is fixed.
''' </summary>
Public Class InfoBeliForm
    Private MData As New Mysql_class
    Dim NotaTable As New DataTable
    Dim DetailTable As New DataTable

    Private Sub InfoBeliForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim jenis As Integer = 2
        If Me.Text = "Retur Pembelian" Then
            jenis = 3
        End If
        Label1.Text = Me.Text
        Dim cmd As New MySqlCommand
        cmd.CommandText = "Select kunci, DATE_FORMAT(tgl,'%d-%m-%Y %H:%i') as tgl, Customer as supplier,
                    Keterangan, total From nota where kodetransaksi=@jenis order by tgl desc, kunci desc"
        cmd.Parameters.AddWithValue("@jenis", jenis)
        cmd.Connection = MData.MySqlKoneksi
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(NotaTable)
        DGV1.DataSource = NotaTable
    End Sub

    ''' <summary>
    ''' Reloads the lines of the note in the current row. The line price is the saved buy price.
    ''' </summary>
    Private Sub DGV1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellEnter
        DetailTable.Rows.Clear()
        Dim cmd2 As New MySqlCommand
        cmd2.CommandText = "Select a.kodebrg, b.namabrg, b.satuan, a.qty, a.hargabeli as harga, a.diskon, a.jumlah
                    from detailnota a left join masterbrg b ON a.kodebrg=b.kodebrg Where a.kunci=@kunci order by a.nourut"
        cmd2.Parameters.AddWithValue("@kunci", DGV1.Rows(e.RowIndex).Cells(0).Value)
        cmd2.Connection = MData.MySqlKoneksi
        Dim da2 As New MySqlDataAdapter(cmd2)
        da2.Fill(DetailTable)
        DGV2.DataSource = DetailTable
    End Sub

    Private Sub CetakBtn_Click(sender As Object, e As EventArgs) Handles CetakBtn.Click
        If DGV1.CurrentRow Is Nothing Then
            Exit Sub
        End If
        If Me.Text = "Retur Pembelian" Then
            MasterBrgView.Text = "Retur Pembelian"
        Else
            MasterBrgView.Text = "Nota Pembelian"
        End If
        MasterBrgView.ShowDialog()
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Close()
    End Sub

    ''' <summary>
    ''' Disposing the default instance lets the next open start again with the purchase Text.
    ''' </summary>
    Private Sub InfoBeliForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
End Class

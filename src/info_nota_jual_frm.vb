Imports MySql.Data.MySqlClient
Public Class info_nota_jual_frm
    Private MData As New Mysql_class
    Dim NotaTable As New DataTable
    Dim DetailTable As New DataTable

    ''' <summary>
    ''' Sale notes (kind 1) whose customer contains the typed text, within the chosen dates.
    ''' </summary>
    Private Sub LoadNota()
        ' The lines are cleared together with the notes, so the detail grid never shows the lines
        ' of a note that is no longer listed.
        NotaTable.Rows.Clear()
        DetailTable.Rows.Clear()
        Dim cmd As New MySqlCommand
        ' date(tgl) compares whole days, so a sale at 18:30 on the end date is included. An empty
        ' customer box becomes '%%', which matches every customer that is not NULL.
        cmd.CommandText = "Select kunci as 'No.Nota', DATE_FORMAT(tgl,'%d-%m-%Y %H:%i') as Tanggal, Customer, UserId as Kasir,
            tagihan as Total From nota where kodetransaksi=1 and Customer like @customer and date(tgl) between @dari and @sampai
            Order By tgl DESC"
        cmd.Parameters.AddWithValue("@customer", "%" & CustomerTxt.Text & "%")
        ' .Date drops the time part of the picker so that it compares like date(tgl).
        cmd.Parameters.AddWithValue("@dari", DariDT.Value.Date)
        cmd.Parameters.AddWithValue("@sampai", SampaiDT.Value.Date)
        cmd.Connection = MData.MySqlKoneksi
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(NotaTable)
        DG1.DataSource = NotaTable
    End Sub

    Private Sub DG1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG1.CellEnter
        ' Only the rows are cleared. The columns from the first fill stay, and later fills reuse
        ' them.
        DetailTable.Rows.Clear()
        ' Column 0 holds the note key.
        Dim NoNota As String = DG1.Rows(DG1.CurrentRow.Index).Cells(0).Value
        Dim cmd As New MySqlCommand
        ' The left join keeps lines whose code has no master item, giving them an empty name. The
        ' lines come back in their entry order, nourut.
        cmd.CommandText = "Select a.nourut as No, a.kodebrg as Kode, b.namabrg as NamaBarang, a.qty as QTY, a.harga as Harga,
            a.diskon as 'Diskon1(%)', a.diskon1 as 'Diskon2(%)', a.jumlah as Jumlah from detailnota a
            LEFT JOIN masterbrg b ON a.kodebrg=b.kodebrg Where a.kunci=@kunci Order By a.nourut"
        cmd.Parameters.AddWithValue("@kunci", NoNota)
        cmd.Connection = MData.MySqlKoneksi
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(DetailTable)
        DG2.DataSource = DetailTable
    End Sub

    Private Sub info_nota_jual_frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list opens on the last month up to today.
        DariDT.Value = Today.AddMonths(-1)
        SampaiDT.Value = Today
        LoadNota()
    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        LoadNota()
    End Sub

    Private Sub CustomerTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles CustomerTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadNota()
        End If
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub info_nota_jual_frm_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Closes the connection that both queries share. The close button disposes the form right
        ' after closing it, which raises this event.
        MData.MySqlKoneksi.Close()
    End Sub
End Class

' Lists held sales notes from nota_temp, shows the items of the selected note, and can either load
' a note into JualForm for payment or move it to status 1. LoadPending fills PDataTable, which is
' bound to DG1. Entering a cell in DG1 runs a detail query by key and fills ChildTable, which is
' bound to DG2. ChkExp switches the list between status 0 and status 1 notes. While ChkExp is
' checked, removal is blocked and JualForm.nopending is left empty. MData and mdata2 each supply a
' connection, and both are closed when the form is disposed.
Imports MySql.Data.MySqlClient
Public Class PendingForm
    Dim masterDataGridView As New DataGridView()
    Dim masterBindingSource As New BindingSource()
    Dim detailsDataGridView As New DataGridView()
    Dim detailsBindingSource As New BindingSource()
    Private MData As New Mysql_class
    Private mdata2 As New Mysql_class
    Dim PDataTable As New DataTable
    Dim ChildTable As New DataTable
    ''' <summary>
    ''' The table is cleared and refilled rather than replaced, because Fill appends rows to the
    ''' same DataTable that DG1 stays bound to. The first column, aliased 'No.Nota', holds kunci,
    ''' and the other handlers read the key from Cells(0).
    ''' </summary>
    Private Sub LoadPending(Optional status As Integer = 0)
        PDataTable.Rows.Clear()
        Dim cmd As New MySqlCommand
        cmd.CommandText = String.Format("Select kunci as 'No.Nota',Customer, UserID, DATE_FORMAT(tgl,'%d-%m-%Y %H:%i') 
        as Tanggal From nota_temp where status={0}", status)
        cmd.Connection = MData.MySqlKoneksi
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(PDataTable)
        DG1.DataSource = PDataTable
    End Sub
    Private Sub DG1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG1.CellEnter
        ChildTable.Rows.Clear()
        If DG1.RowCount > 0 Then
            Dim NoNota As String = DG1.Rows(DG1.CurrentRow.Index).Cells(0).Value
            Dim cmd2 As New MySqlCommand
            cmd2.CommandText = "Select a.kodebrg as Kode,b.namabrg as NamaBarang,a.qty as QTY from detailnota_temp a 
                        inner join masterbrg b ON a.kodebrg=b.kodebrg Where kunci=@kunci"
            cmd2.Parameters.AddWithValue("@kunci", NoNota)
            cmd2.Connection = mdata2.MySqlKoneksi
            Dim da2 As New MySqlDataAdapter(cmd2)
            da2.Fill(ChildTable)
            DG2.DataSource = ChildTable
        Else
            DG2.Rows.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Reads the note header and then its detail rows for one key, and writes both into JualForm.
    ''' </summary>
    Private Sub TampilTran(kunci As String)
        Dim ReaderX As MySqlDataReader
        Dim CmX As MySqlCommand
        Dim cmd As New MySqlCommand
        cmd.CommandText = "Select kunci,customer,kettransaksi,total from nota_temp where kunci=@kunci"
        cmd.Parameters.AddWithValue("@kunci", kunci)
        cmd.Connection = MData.MySqlKoneksi
        CmX = cmd
        ReaderX = CmX.ExecuteReader
        ReaderX.Read()
        Dim X As New JualClass
        With JualForm
            ' When the status 1 list is shown, nopending stays empty, while nopending2 always
            ' receives the key.
            If ChkExp.Checked = False Then
                .nopending.Text = kunci
            Else
                .nopending.Text = ""
            End If

            .nopending2.Text = kunci
            ' The note number shown in JualForm is a new one from KunciTransaksi(1), not the
            ' pending key.
            .NomerNotaTxt.Text = X.KunciTransaksi(1)
            .CustomerNotaTXT.Text = ReaderX("customer")
        End With
        ' ReaderX is closed before the next ExecuteReader on the same connection, because a
        ' MySqlConnection allows only one open reader at a time.
        ReaderX.Close()
        'Kita akan tampilkan di Grid Hitungan
        cmd = New MySqlCommand
        cmd.CommandText = "Select a.*,b.namabrg,b.satuan from detailnota_temp a INNER JOIN masterbrg b 
        ON a.kodebrg=b.kodebrg where kunci=@kunci Order By nourut"
        cmd.Parameters.AddWithValue("@kunci", kunci)
        cmd.Connection = MData.MySqlKoneksi
        Dim ChildCMD As MySqlCommand = cmd
        ' Each row gets eleven values in grid column order. The seventh value is a blank string,
        ' and harga and jumlah pass through NumToCurr.
        JualForm.DGV.Rows.Clear()
        Dim ChildReader As MySqlDataReader = ChildCMD.ExecuteReader
        If ChildReader.HasRows = True Then
            While (ChildReader.Read())
                With JualForm.DGV
                    .Rows.Add(New String() {ChildReader("nourut"), ChildReader("kodebrg"), ChildReader("namabrg"),
                      ChildReader("satuan"), ChildReader("qty"), NumToCurr(ChildReader("harga")), " ", ChildReader("diskon"),
                      ChildReader("diskon1"), NumToCurr(ChildReader("jumlah")), ChildReader("hargabeli")})
                End With
            End While
            ChildReader.Close()
            X.MySqlKoneksi.Close()
        End If
    End Sub

    Private Sub PendingForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadPending()
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        ' Closed before disposing: under Mono a dialog disposed in its own handler leaves its owner disabled.
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub PembayaranBtn_Click(sender As Object, e As EventArgs) Handles PembayaranBtn.Click
        ' Without a selected row there is no key, so nothing is loaded and the form stays open.
        If DG1.CurrentRow Is Nothing Then Exit Sub
        Dim Kunci As String = DG1.Rows(DG1.CurrentRow.Index).Cells(0).Value
        Call TampilTran(Kunci)
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub HapusItem_Click(sender As Object, e As EventArgs) Handles HapusItem.Click
        If DG1.CurrentRow Is Nothing Then Exit Sub
        Dim Kunci As String = DG1.Rows(DG1.CurrentRow.Index).Cells(0).Value
        ' Removal needs a non-empty key and the status 0 list. A confirmed removal sets status to
        ' 1 instead of deleting the note, so it then appears when ChkExp is checked. The reload
        ' uses the default status 0.
        If Kunci.Length > 0 = True AndAlso ChkExp.Checked = False Then
            Dim Jawab As DialogResult = MessageBox.Show("Hapus Pending Transaksi", "Konfirmasi",
                                                  MessageBoxButtons.YesNo,
                                                  MessageBoxIcon.Warning)
            If Jawab = DialogResult.Yes Then
                Call KembalikanStok(Kunci)
                MySqlHelper.ExecuteNonQuery(mdata2.MySqlKoneksi, "update  nota_temp set status=1 where kunci=@kunci", New MySqlParameter("@kunci", Kunci))
                Call LoadPending()
            End If
        End If
    End Sub
    Private Sub KembalikanStok(kunci As String)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Dim Jawab As DialogResult = MessageBox.Show("Hapus Semua Data Pending Transaksi", "Konfirmasi",
                                                  MessageBoxButtons.YesNo,
                                                  MessageBoxIcon.Warning)
        If Jawab = DialogResult.Yes Then
            MySqlHelper.ExecuteNonQuery(mdata2.MySqlKoneksi, "update nota_temp set status=1 where nota_temp=1")
            Call LoadPending()
        End If
    End Sub

    Private Sub PendingForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Each change of the check state reloads DG1 with the matching status.
    ''' </summary>
    Private Sub ChkExp_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkExp.CheckStateChanged
        If ChkExp.Checked = True Then
            Call LoadPending(1)
        Else
            Call LoadPending(0)
        End If
    End Sub
    ''' <summary>
    ''' Closing the form disposes it, which makes this handler close both connections.
    ''' </summary>
    Private Sub PendingForm_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        mdata2.MySqlKoneksi.Close()
        MData.MySqlKoneksi.Close()
    End Sub
End Class

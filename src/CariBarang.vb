''' <summary>
''' A search window over the goods master table. On load it fills MBTable through
''' BarangClass.GrabBarang with empty filters and binds the grid to it, and each change in the
''' search box calls GrabBarang again with the typed text. Pressing Enter on a grid row sends that
''' row's code (cell 0) to whichever of InputBarangForm, JualForm or MutasiForm is open; the sale
''' and transfer forms also receive the name, stock, prices and unit loaded by BarangClass.Cari. A
''' side group box edits the stock column of the current store, chosen by Company.idToko. The one
''' BarangClass instance created at load is shared by every handler and disposed when the form
''' closes.
''' </summary>
Public Class CariBarang
    Dim MasterBrg As BarangClass

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        If MessageBox.Show("Tutup Form Pencarian", "Konfirmasi Tutup Form", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub CariBarang_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Escape goes through the close button, so the same Yes/No confirmation applies.
        If e.KeyCode = Keys.Escape Then TutupBtn.PerformClick()
    End Sub

    Private Sub CariBarang_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MasterBrg = New BarangClass
        ' Empty strings for all three filters load the full list before anything is typed.
        MasterBrg.GrabBarang("", "", "", True)
        DGV.DataSource = MasterBrg.MBTable
        ' Columns 8 to 10 of the bound table are hidden, so the table must have at least 11
        ' columns or Columns(i) throws.
        For i = 8 To 10
            DGV.Columns(i).Visible = False
        Next
        CariTxt.Focus()

    End Sub


    Private Sub CariTxt_TextChanged(sender As Object, e As EventArgs) Handles CariTxt.TextChanged
        ' The same text goes to all three filter arguments, so one box searches all of them. No
        ' rebinding is done here, and the grid keeps the MBTable binding set at load.
        MasterBrg.GrabBarang(CariTxt.Text, CariTxt.Text, CariTxt.Text, True)
    End Sub
    ''' <summary>
    ''' Builds one grid column for each MBTable column name. It then adds one row per table row,
    ''' holding only that row's first four items.
    ''' </summary>
    Private Sub LoadData()
        ' Load headers
        For i = 0 To MasterBrg.MBTable.Columns.Count - 1
            DGV.Columns.Add(MasterBrg.MBTable.Columns(i).ColumnName, MasterBrg.MBTable.Columns(i).ColumnName)
        Next ' Load dataGridView1

        For i = 0 To MasterBrg.MBTable.Rows.Count - 1
            DGV.Rows.Add(New String() {MasterBrg.MBTable.Rows(i).Item(0), MasterBrg.MBTable.Rows(i).Item(1), MasterBrg.MBTable.Rows(i).Item(2), MasterBrg.MBTable.Rows(i).Item(3)})

        Next
    End Sub

    Private Sub CariTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles CariTxt.KeyDown
        ' Enter and Down both move focus into the grid, so the results can be browsed from the
        ' keyboard.
        If e.KeyCode = Keys.Enter Then
            DGV.Focus()
        End If
        If e.KeyCode = Keys.Down Then
            DGV.Focus()
        End If
        If e.KeyCode = Keys.F7 Then
            CariTxt.Focus()
        End If
    End Sub

    Private Sub DGV_KeyDown(sender As Object, e As KeyEventArgs) Handles DGV.KeyDown
        ' The CurrentRow check stops Enter on an empty grid from reading cell 0 of a missing row.
        If e.KeyCode = Keys.Enter AndAlso DGV.CurrentRow IsNot Nothing Then
            If (Application.OpenForms().OfType(Of InputBarangForm).Any) Then
                Dim form As InputBarangForm = InputBarangForm
                form.UpdateTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
                form = Nothing
                Me.Dispose()
            End If
            If (Application.OpenForms().OfType(Of JualForm).Any) Then
                Dim form As JualForm = JualForm
                form.KodeBarangTXT.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
                ' Cari loads the full record by code. The sale form passes an empty second
                ' argument, while the transfer branch passes MutasiForm.idToko.
                MasterBrg.Cari(DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value, "")
                ' Name and group are joined with a comma into one text box, for example "X,Y".
                form.NamaBarangTXT.Text = MasterBrg.FNamaBarang & "," & MasterBrg.FKelompok
                form.StokTXT.Text = MasterBrg.FStok
                form.EcerTxt.Text = MasterBrg.HargaP4
                form.P2Txt.Text = MasterBrg.FHargajual2
                form.P1Txt.Text = MasterBrg.FHargajual1
                form.P3Txt.Text = MasterBrg.FHargaJual
                form.DiskonTxt.Text = MasterBrg.FDiskon1
                form.HargaBeliTxt.Text = MasterBrg.FHargaBeli
                form.SatuanBarangTxt.Text = MasterBrg.FSatuan
                form = Nothing
                MasterBrg.Dispose()
                Me.Close()
                ' Focus moves to the quantity box after this window closes, so the user can type
                ' the amount next.
                JualForm.QtyTxt.Focus()

            End If
            If (Application.OpenForms().OfType(Of MutasiForm).Any) Then
                Dim form As MutasiForm = MutasiForm
                form.KodeBarangTXT.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
                ' Stock here is read for the store chosen on the transfer form.
                MasterBrg.Cari(DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value, MutasiForm.idToko)
                form.NamaBarangTXT.Text = MasterBrg.FNamaBarang & "," & MasterBrg.FKelompok
                form.StokTXT.Text = MasterBrg.FStok
                form.HargaBeliTxt.Text = MasterBrg.FHargaBeli
                form.SatuanTxt.Text = MasterBrg.FSatuan
                form = Nothing
                MasterBrg.Dispose()
                Me.Close()
                MutasiForm.QtyTxt.Focus()
            End If

        End If

        If e.KeyCode = Keys.F7 Then
            CariTxt.Focus()
        End If
    End Sub

    Private Sub UpdateStokBtn_Click(sender As Object, e As EventArgs) Handles UpdateStokBtn.Click
        If DGV.CurrentRow Is Nothing Then Exit Sub
        GroupBox1.Visible = True
        KodebrgTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
        NamaBrgTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(1).Value
        ' idToko 1 reads cell 4, 2 reads cell 5, and any other value reads cell 6. For example,
        ' idToko 3 shows cell 6.
        If MasterBrg.Company.idToko = 1 Then

            StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(4).Value
        ElseIf MasterBrg.Company.idToko = 2 Then

            StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(5).Value
        Else

            StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(6).Value
        End If
    End Sub

    Private Sub SaveUpdateBtn_Click(sender As Object, e As EventArgs) Handles SaveUpdateBtn.Click

        ' The column name is built from idToko (1 gives stok1, 2 gives stok2). Both values are
        ' escaped because they are spliced into the SQL text.
        MasterBrg.ExecSQL(String.Format("Update masterbrg SET stok{0}='{1}' Where kodebrg='{2}'", MasterBrg.Company.idToko, MySql.Data.MySqlClient.MySqlHelper.EscapeString(StokTxt.Text), MySql.Data.MySqlClient.MySqlHelper.EscapeString(KodebrgTxt.Text)))
        ' Only the stock column of the current store is written, so other stores' stock is left
        ' unchanged.
        MessageBox.Show("Stok Sudah DiUpdate", "Update Stok", MessageBoxButtons.OK, MessageBoxIcon.Information)
        GroupBox1.Visible = False
        ' Setting the search text to the item name fires TextChanged, which runs the search again
        ' for that name.
        CariTxt.Text = NamaBrgTxt.Text

    End Sub

    Private Sub DGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellContentClick

    End Sub

    Private Sub CariBarang_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub CariBarang_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Releases the shared BarangClass when the window closes, whether through the button,
        ' Escape or a row choice.
        MasterBrg.Dispose()

    End Sub
End Class

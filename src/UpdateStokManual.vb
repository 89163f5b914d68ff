' Lets a user search goods in masterbrg and overwrite one item's stock at one of four locations by
' hand. Tampil fills the location combo from stok_alias and loads the grid, and the grid and combo
' handlers copy the chosen row's code, name and the stock cell for the selected location into the
' edit boxes. Saving checks the location against the company's sync_data, posts the difference to
' the stock ledger through StokClass, then writes the new figure into the matching stokN column.
' The two connection wrappers stay open while the form lives and are closed when it is disposed.
Imports MySql.Data.MySqlClient
Public Class UpdateStokManual
    Private MasterBrg As New BarangClass
    ''' <summary>
    ''' Reused for every search: its rows are cleared before each fill, so the grid stays bound to
    ''' the same table.
    ''' </summary>
    Private tbBarang As New DataTable
    Private ConUpdate As New Mysql_class
    ''' <summary>
    ''' Location number from 1 to 4. It starts as the company's own store id and is replaced by the
    ''' combo index plus one on each save.
    ''' </summary>
    Private IdLokasi As Integer = MasterBrg.Company.idToko

    Private Sub Tampil()
        Using ConDB As MySqlConnection = New MySqlConnection(varConString)
            ConDB.Open()
            ' cek company dulu untuk menentukan edit toko berapa
            Dim profile As DataRow = MySqlHelper.ExecuteDataRow(varConString, "Select sync_data From company")

            Dim ITEMS As String = profile.Item(0)


            Dim AliasMenu As String = "Select alias From stok_alias order by stok"

            Dim AliasItems As List(Of String) = New List(Of String)()
            Dim SatuanTable As DataTable = New DataTable()
            SatuanTable.Load(MySqlHelper.ExecuteReader(ConDB, AliasMenu))

            ' The current pick is kept before the list is cleared, so a reload on each keystroke
            ' does not undo the user's choice.
            Dim PilihIdx As Integer = ComboStok.SelectedIndex
            ComboStok.Items.Clear()

            For Each ITEM As DataRow In SatuanTable.Rows
                ComboStok.Items.Add(ITEM(0))
            Next
            ' The company's own location is chosen until the user picks another.
            ComboStok.SelectedIndex = IdLokasi - 1
            ' On first load PilihIdx is -1 and the company location stays selected. If the user
            ' had picked index 2, the reload selects index 2 again.
            If PilihIdx > -1 AndAlso PilihIdx < ComboStok.Items.Count Then ComboStok.SelectedIndex = PilihIdx
            ConDB.Close()
        End Using
        tbBarang.Rows.Clear()

        ' The column order is relied on elsewhere. Cell 0 is the code, cell 1 the name, and cells
        ' 4 to 7 hold stok1 to stok4.
        Dim Str As String = "SELECT kodebrg , namabrg AS Nama, kelompok AS Kelompok, 
                satuan AS Satuan, stok1 AS `Stok Toko`, stok2 AS `Stok Rmh`, stok3 AS `Stok Dmgn`, stok4 as 'Stok Ruko' 
                FROM  masterbrg "
        Dim Cari As String
        ' With fewer than three characters, the first 100 items are shown unfiltered. For example,
        ' "ab" lists 100 rows, while "abc" matches names containing abc, or codes and groups that
        ' start with abc.
        If Not CariTxt.Text = "" And CariTxt.TextLength >= 3 Then
            Cari = String.Format("{0} Where namabrg Like @cari1 or kodebrg Like @cari2 OR Kelompok Like @cari3", Str)
        Else
            Cari = String.Format("{0} Limit 100", Str)
        End If
        Dim cmd As New MySqlCommand()

        cmd.CommandText = Cari
        cmd.Connection = ConUpdate.MySqlKoneksi
        ' The name is wrapped in wildcards on both sides; the code and the group get a trailing
        ' wildcard only.
        cmd.Parameters.AddWithValue("@cari1", "%" & CariTxt.Text & "%")
        cmd.Parameters.AddWithValue("@cari2", CariTxt.Text & "%")
        cmd.Parameters.AddWithValue("@cari3", CariTxt.Text & "%")
        Dim DA As New MySqlDataAdapter(cmd)
        DA.Fill(tbBarang)
        DGV.DataSource = tbBarang
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        If MessageBox.Show("Tutup Form Pencarian", "Konfirmasi Tutup Form", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Disposing the form also runs the Disposed handler, which closes both connections.
            Me.Dispose()
        End If
    End Sub

    Private Sub CariBarang_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            TutupBtn.PerformClick()
        End If
    End Sub

    Private Sub CariBarang_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Lets Escape reach the form's KeyDown handler from whichever control has focus.
        Me.KeyPreview = True
        Tampil()
    End Sub

    Private Sub CariTxt_TextChanged(sender As Object, e As EventArgs) Handles CariTxt.TextChanged
        ' Each keystroke reruns both the alias query and the item query.
        Tampil()
    End Sub


    Private Sub CariTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles CariTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If

        If e.KeyCode = Keys.Down Then
            DGV.Focus()
        End If
        If e.KeyCode = Keys.F7 Then
            CariTxt.Focus()
        End If
    End Sub

    Private Sub DGV_KeyDown(sender As Object, e As KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.F7 Then
            CariTxt.Focus()
        End If
    End Sub

    Private Sub UpdateStokBtn_Click(sender As Object, e As EventArgs) Handles UpdateStokBtn.Click
        If DGV.CurrentRow Is Nothing Then Exit Sub
        GroupBox1.Visible = True
        KodebrgTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
        NamaBrgTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(1).Value
        ' The combo's location picks the stock column, as when the combo changes.
        ComboStok_SelectedIndexChanged(ComboStok, EventArgs.Empty)
    End Sub
    Private Sub SaveUpdateBtn_Click(sender As Object, e As EventArgs) Handles SaveUpdateBtn.Click
        ' Combo indexes 0 to 3 become locations 1 to 4.
        IdLokasi = ComboStok.SelectedIndex + 1
        ' cek company dulu untuk menentukan edit toko berapa
        Dim profile As DataRow = MySqlHelper.ExecuteDataRow(varConString, "Select sync_data From company")
        Dim ITEMS As String = profile.Item(0)
        ' InStr returns 0 when the location's digits appear nowhere in the sync_data text. For
        ' example, "13" allows editing locations 1 and 3 only.
        If InStr(ITEMS.ToString, IdLokasi.ToString) = 0 Then
            MsgBox("Tidak Boleh edit")
        Else
            Dim stokda As Double
            Dim HPP As Integer
            Dim NewStok As Double
            ' Set only when the ledger entry was posted without an exception. It gates the
            ' masterbrg update below.
            Dim Posted As Boolean = False
            Using KartudanStok As New StokClass
                Try

                    KartudanStok.LastStok(KodebrgTxt.Text, IdLokasi)
                    ' The current balance is used as is before the difference is taken, so
                    ' fractional stock is kept.
                    stokda = KartudanStok.FSaldo
                    ' The cost read with the balance is written back unchanged, so the adjustment
                    ' entry carries the same cost.
                    HPP = KartudanStok.FHargaPokok
                    NewStok = Me.StokTxt.DoubleValue
                    If NewStok >= 0 Then
                        KartudanStok.FNoReferensi = String.Format("PENYESUAIAN - {0}", LoginName)
                        KartudanStok.FKodeBrg = KodebrgTxt.Text
                        KartudanStok.FHargaPokok = HPP
                        ' With a balance of 10, entering 14 posts 4 in, and entering 7 posts 3
                        ' out. Entering 10 takes the out branch with 0.
                        If NewStok > stokda Then
                            KartudanStok.FMasuk = NewStok - stokda
                            KartudanStok.InsertMasuk(IdLokasi)
                        Else
                            KartudanStok.FKeluar = stokda - NewStok
                            KartudanStok.InsertKeluar(IdLokasi)
                        End If
                        Posted = True
                    Else
                        MsgBox("Stok tidak boleh minus")
                    End If


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End Using
            If Not Posted Then Exit Sub
            ' The column name is built from IdLokasi, so it must be 1 to 4 to match stok1 to
            ' stok4. This update runs only after the ledger block has posted its entry.
            Dim BarangUpdate As New MySqlCommand(String.Format("Update masterbrg SET stok{0}=@stokbaru Where kodebrg=@kodebrg", IdLokasi), ConUpdate.MySqlKoneksi)
            ' The stock column receives the typed figure itself, not the difference posted to the
            ' ledger.
            BarangUpdate.Parameters.AddWithValue("stokbaru", StokTxt.DoubleValue)
            BarangUpdate.Parameters.AddWithValue("kodebrg", KodebrgTxt.Text)
            BarangUpdate.ExecuteNonQuery()


            MessageBox.Show("Stok Sudah DiUpdate", "Update Stok", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            GroupBox1.Visible = False
            ' Setting the search text fires TextChanged, so Tampil reloads the grid filtered by
            ' the item's name and the new figure shows.
            CariTxt.Text = NamaBrgTxt.Text
        End If
    End Sub

    Private Sub DGV_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEnter
        ' Runs on every cell move. Combo index 0 reads cell 4, 1 reads cell 5, 2 reads cell 6, and
        ' any other index, including -1, reads cell 7.
        KodebrgTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
        NamaBrgTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(1).Value
        If ComboStok.SelectedIndex + 1 = 1 Then
            StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(4).Value
        Else
            If ComboStok.SelectedIndex + 1 = 2 Then
                StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(5).Value
            Else
                If ComboStok.SelectedIndex + 1 = 3 Then
                    StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(6).Value
                Else
                    StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(7).Value
                End If
            End If
        End If
    End Sub

    Private Sub ComboStok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboStok.SelectedIndexChanged
        ' Tampil can set SelectedIndex before the grid has rows, and this guard makes that call do
        ' nothing.
        If DGV.CurrentRow Is Nothing Then Exit Sub
        If ComboStok.SelectedIndex + 1 = 1 Then
            StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(4).Value
        Else
            If ComboStok.SelectedIndex + 1 = 2 Then
                StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(5).Value
            Else
                If ComboStok.SelectedIndex + 1 = 3 Then
                    StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(6).Value
                Else
                    StokTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(7).Value
                End If
            End If
        End If
    End Sub

    Private Sub UpdateStokManual_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Closes the connections that the two wrappers kept open for the whole life of the form.
        MasterBrg.MySqlKoneksi.Close()
        ConUpdate.MySqlKoneksi.Close()
    End Sub
End Class

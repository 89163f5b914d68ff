''' <summary>
''' A search form for items. On load it binds a grid to a BarangClass MBTable holding at most 100
''' items, and each keystroke in the search box refills that same table with name, code and kelompok
''' filters. Enter on a grid row sends the chosen code to an open InputBarangForm, which is checked
''' first. Failing that, it fills the item fields of an open BeliForm using Cari. Escape asks for
''' confirmation before closing.
''' </summary>
Public Class CariBarang1
    Dim MasterBrg As BarangClass
    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        If MessageBox.Show("Tutup Form Pencarian", "Konfirmasi Tutup Form", MessageBoxButtons.YesNo, MessageBoxIcon.Question) =
                        DialogResult.Yes Then
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub CariBarang_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            TutupBtn.PerformClick()
        End If
    End Sub

    Private Sub CariBarang_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' KeyPreview lets the form itself receive Escape even when a child control has focus.
        Me.KeyPreview = True

        MasterBrg = New BarangClass()
        MasterBrg.GrabBarang()
        DGV.DataSource = MasterBrg.MBTable

        ' Indexes 8 to 10 are the Harga Beli, Diskon and Harga Jual1 columns from the GrabBarang
        ' select.
        For i = 8 To 10
            DGV.Columns(i).Visible = False
        Next
        CariTxt.Focus()
    End Sub


    Private Sub CariTxt_TextChanged(sender As Object, e As EventArgs) Handles CariTxt.TextChanged
        ' The same text serves as name, code and kelompok filter, and because the bound table is
        ' refilled in place, the grid updates without rebinding.
        MasterBrg.GrabBarang(CariTxt.Text, CariTxt.Text, CariTxt.Text)
    End Sub

    ''' <summary>
    ''' Builds grid columns from the table's column names and adds the first four values of each row
    ''' as text.
    ''' </summary>
    Private Sub LoadData()
        For i = 0 To MasterBrg.MBTable.Columns.Count - 1
            DGV.Columns.Add(MasterBrg.MBTable.Columns(i).ColumnName, MasterBrg.MBTable.Columns(i).ColumnName)
        Next

        For i = 0 To MasterBrg.MBTable.Rows.Count - 1
            DGV.Rows.Add(New String() {CStr(MasterBrg.MBTable.Rows(i).Item(0)), CStr(MasterBrg.MBTable.Rows(i).Item(1)), CStr(MasterBrg.MBTable.Rows(i).Item(2)), CStr(MasterBrg.MBTable.Rows(i).Item(3))})
        Next
    End Sub

    Private Sub CariTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles CariTxt.KeyDown
        ' Enter or Down moves focus to the grid so a row can be picked with the keyboard.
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
        If e.KeyCode = Keys.Enter AndAlso DGV.CurrentRow IsNot Nothing Then


            ' Only the code is handed back here; the other form does its own lookup.
            If Application.OpenForms().OfType(Of InputBarangForm).Any Then
                With InputBarangForm
                    .UpdateTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
                End With
                Me.Dispose()
                Exit Sub
            End If

            If Application.OpenForms().OfType(Of BeliForm).Any Then
                With BeliForm
                    .KodeBarangTXT.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
                    ' Cari reloads the full item so that the stock, buying price and unit can be
                    ' copied, with the name and kelompok joined by a comma.
                    MasterBrg.Cari(DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value)
                    .NamaBarangTXT.Text = MasterBrg.FNamaBarang & "," & MasterBrg.FKelompok
                    .StokTXT.Text = MasterBrg.FStok
                    .HargabeliTxt.Text = MasterBrg.FHargaBeli
                    .SatuanTXT.Text = MasterBrg.FSatuan
                End With
                BeliForm.QtyTxt.Focus()
                MasterBrg.Dispose()
                Me.Close()

            End If
        End If

        If e.KeyCode = Keys.F7 Then
            CariTxt.Focus()
        End If

    End Sub

    Private Sub CariBarang1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        CariTxt.Focus()
        ' If the box held text, clearing it fires TextChanged and reloads the unfiltered list.
        CariTxt.Text = ""
    End Sub
End Class

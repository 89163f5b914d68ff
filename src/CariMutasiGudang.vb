''' <summary>
''' A search dialog that loads items through BarangClass into a grid and, when Enter is pressed on a
''' grid row, copies that item's code, name with group, and unit into MutasiGudangFrm, then focuses
''' its quantity box and closes. MasterBrg is created in Load, and its MBTable is bound to the grid.
''' Every later handler that touches MasterBrg relies on Load having run first.
''' </summary>
Public Class CariMutasiGudang
    Private MasterBrg As BarangClass

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        If MessageBox.Show("Tutup Form Pencarian", "Konfirmasi Tutup Form", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub CariBarang_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.TutupBtn.PerformClick()
        End If
    End Sub

    Private Sub CariBarang_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' KeyPreview lets the form's KeyDown handler see Escape even while the text box or grid
        ' has focus.
        Me.KeyPreview = True
        MasterBrg = New BarangClass
        MasterBrg.GrabBarang("", "", "", True)
        Me.DGV.DataSource = MasterBrg.MBTable

        ' Hides grid columns 8, 9 and 10, so the bound table must have at least 11 columns.
        For X = 8 To 10
            Me.DGV.Columns(X).Visible = False
        Next

        Me.CariTxt.Focus()
    End Sub

    Private Sub CariTxt_TextChanged(sender As Object, e As EventArgs) Handles CariTxt.TextChanged
        ' The typed text is passed as all three search criteria of GrabBarang.
        MasterBrg.GrabBarang(CariTxt.Text, CariTxt.Text, CariTxt.Text, True)
    End Sub

    ''' <summary>
    ''' Adds one grid column per table column but fills each row with only the first four fields as
    ''' strings.
    ''' </summary>
    Private Sub LoadData()
        For i = 0 To MasterBrg.MBTable.Columns.Count - 1 Step 1
            Me.DGV.Columns.Add(MasterBrg.MBTable.Columns(i).ColumnName, MasterBrg.MBTable.Columns(i).ColumnName)
        Next

        For j = 0 To MasterBrg.MBTable.Rows.Count - 1 Step 1
            DGV.Rows.Add(New String() {CStr(MasterBrg.MBTable.Rows(j)(0)), CStr(MasterBrg.MBTable.Rows(j)(1)), CStr(MasterBrg.MBTable.Rows(j)(2)), CStr(MasterBrg.MBTable.Rows(j)(3))})
        Next
    End Sub

    Private Sub CariTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles CariTxt.KeyDown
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
            If Application.OpenForms().OfType(Of CariMutasiGudang)().Any Then
                With MutasiGudangFrm
                    .KodeBarangTXT.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
                    ' Cari, given the selected code, fills the FNamaBarang, FKelompok and FSatuan
                    ' values read on the next lines.
                    MasterBrg.Cari(DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value, "")
                    .NamaBarangTXT.Text = MasterBrg.FNamaBarang & "," & MasterBrg.FKelompok
                    .SatuanTxt.Text = MasterBrg.FSatuan
                End With

                MutasiGudangFrm.QtyTxt.Focus()
                ' MasterBrg is disposed before closing, so it is not used again after a selection.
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
        CariTxt.Text = ""
    End Sub

End Class

Public Class InfoMutasi
    Private Sub InfoMutasi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TampilData()
    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        TampilData()
    End Sub

    ''' <summary>
    ''' The received transfer files registered in sync_mutasi between the two dates: idsync,
    ''' filename, tanggal, status.
    ''' </summary>
    Private Async Sub TampilData()
        DGV.DataSource = Await New InfoMutasiC().GetMutasi(AwalDT.Value, AkhirDT.Value)
    End Sub

    Private Sub DGV_DoubleClick(sender As Object, e As EventArgs) Handles DGV.DoubleClick
        If DGV.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = DGV.CurrentRow.Index
        ' As the main window's grid does: the file name goes over as the title, and an applied
        ' transfer opens read-only.
        TerimaMutasiForm.Text = DGV.Rows(i).Cells(1).Value
        If DGV.Rows(i).Cells(3).Value = "APPLY" Then TerimaMutasiForm.PembelianBtn.Enabled = False
        TerimaMutasiForm.ShowDialog()
        TampilData()
    End Sub

    Private Sub InfoMutasi_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class

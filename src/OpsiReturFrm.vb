''' <summary>
''' Asks why an item is being returned and, once confirmed, hands the choice to JualForm before
''' adding the item there. RadioRusak sets kenapaRetur to 1 and RadioTukar sets it to 0; both then
''' run the same steps on JualForm and close this form.
''' </summary>
Public Class OpsiReturFrm
    Private Sub RadioTukar_KeyDown(sender As Object, e As KeyEventArgs) Handles RadioTukar.KeyDown, RadioRusak.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Enter on either radio button moves focus onward as Tab would.
            System.Windows.Forms.SendKeys.Send("{TAB}")

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If RadioRusak.Checked = True Then
            ' kenapaRetur is set before AddItem runs, and the total is recomputed after the item
            ' is added.
            JualForm.kenapaRetur = 1

            JualForm.AddItem()
            JualForm.hitungTotal()
            JualForm.barangkosong()
            JualForm.KodeBarangTXT.Focus()
            Me.Close()
        ElseIf RadioTukar.Checked = True Then
            JualForm.kenapaRetur = 0

            JualForm.AddItem()
            JualForm.hitungTotal()
            JualForm.barangkosong()
            JualForm.KodeBarangTXT.Focus()
            Me.Close()
        Else
            ' With neither option checked, nothing is added and the form stays open.
            MessageBox.Show("Buat Pilihan Terlebih Dahulu", "Pilihan retur", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
    Private Sub OpsiReturFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


End Class

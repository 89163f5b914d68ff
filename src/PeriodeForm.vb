''' <summary>
''' Opens a cashier period once the user confirms, the operator's credentials check out and the
''' opening cash amount is valid. On success it passes the user id and amount to PeriodeKasirClass
''' and starts the period. It then copies the active user and period number onto the sales form's
''' buttons and the main window's status text. Finally it shows the sales form modally and closes
''' itself when that form returns.
''' </summary>
Public Class PeriodeForm
    Dim Pkasir As New PeriodeKasirClass
    Dim Login As New MySql_Login
    Private Sub simpan_btn_Click(sender As Object, e As EventArgs) Handles simpan_btn.Click
        Dim Jawab As DialogResult
        Jawab = MessageBox.Show("Buka Periode Kasir", "Buka Periode", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Jawab = Windows.Forms.DialogResult.Yes Then
            ' Login_Operator must run first, because StatusKetemu is read afterwards as the result
            ' of this lookup.
            Login.Login_Operator(userIDTxt.Text, PasswordTxt.Text)
            If Login.StatusKetemu = True Then
                ' ada
                Pkasir.FUserId = userIDTxt.Text
                Dim AwalKas As Decimal
                ' Text that does not parse as a decimal, such as an empty box, stops here before
                ' any period row is written.
                If Not Decimal.TryParse(JumlahAwalKasTxt.Text, AwalKas) Then
                    MessageBox.Show("Jumlah Awal Kas Tidak Valid", "Periode Kasir", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                Pkasir.FJumahAwalKas = AwalKas
                Pkasir.MulaiPeriode()
                MessageBox.Show($"Periode Kasir dengan User {Pkasir.FUserId}", "Periode Kasir", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                JualForm.UserPeriodeBtn.Text = Pkasir.FUserAktif
                JualForm.PeriodeBtn.Text = Pkasir.FTransaksiAktif
                ' The form is hidden while the sales screen is open and disposed after it: Mono
                ' ends the next modal loop, not this one, when a dialog is disposed in its handler.
                Me.Hide()
                MDI.SebagaiStatus.Text = Pkasir.FTransaksiAktif
                JualForm.ShowDialog()
                Me.Close()
                Me.Dispose()
            Else
                ' tdk ada 
                MessageBox.Show("User Id dan Password Tidak Sesuai", "Gagal Verifikasi", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            End If
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub JumlahAwalKasTxt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles JumlahAwalKasTxt.KeyPress
        ' Each key press is passed on as its character code.
        GlobalFunction.doEnter(AscW(e.KeyChar))
    End Sub
End Class

Public Class ShowPeriodeForm
    Dim Pkasir As PeriodeKasirClass = New PeriodeKasirClass
    Dim UserId As String
    Dim periode As String
    Dim login As MySql_Login = New MySql_Login
    Private Sub ShowPeriodeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load the open periods before binding so the grid shows them.
        Pkasir.GrabPeriodeAktif()
        DataGridView1.DataSource = Pkasir.DPeriodeAktif
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            PasswordTxt.Focus()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub simpan_btn_Click(sender As Object, e As EventArgs) Handles simpan_btn.Click
        login.Login_Operator(UserId, PasswordTxt.Text)
        If login.StatusKetemu = True Then
            ' As PeriodeForm: the sales screen opens on the chosen period and its user.
            JualForm.UserPeriodeBtn.Text = UserId
            JualForm.PeriodeBtn.Text = periode
            MDI.SebagaiStatus.Text = periode
            ' Hidden, not disposed, while the sales screen is open: Mono ends the next modal loop,
            ' not this one, when a dialog is disposed in its handler.
            Me.Hide()
            JualForm.ShowDialog()
            Me.Close()
            Me.Dispose()
        Else
            MessageBox.Show("Password Tidak Sesuai dengan UserID", "Cek Password", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' Columns 0 and 1 are period number and user ID, as GrabPeriodeAktif selects them.
        periode = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(0).Value
        UserId = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(1).Value
    End Sub
End Class

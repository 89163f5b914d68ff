''' <summary>
''' Lists the active cashier periods in a grid and hands the chosen one on to TutupKasirForm once
''' the password is checked against that row's user. Entering a cell copies the row's period, user
''' id and date into fields. Pressing Enter in the grid moves focus to the password box. Saving uses
''' those fields for the login and for filling TutupKasirForm.
''' </summary>
Public Class TutupPeriodeForm
    Dim Pkasir As PeriodeKasirClass = New PeriodeKasirClass
    Dim UserId As String
    Dim periode As String
    Dim tanggal As Date
    Dim login As MySql_Login = New MySql_Login
    Private Sub ShowPeriodeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

        Me.Dispose()

    End Sub

    Private Sub simpan_btn_Click(sender As Object, e As EventArgs) Handles simpan_btn.Click

        ' UserId holds whatever the last CellEnter stored, so the password is checked against the
        ' selected row's user.
        login.Login_Operator(UserId, PasswordTxt.Text)
        If login.StatusKetemu = True Then
            Dim Jual As JualClass = New JualClass
            TutupKasirForm.NoPeriodeTxt.Text = periode
            TutupKasirForm.userIDTxt.Text = UserId
            TutupKasirForm.TanggalTxt.Text = tanggal
            ' This form is closed first, and only TutupKasirForm stays open as the dialog.
            Me.Dispose()
            TutupKasirForm.ShowDialog()
            ' TutupKasirForm is disposed after it closes, so the next use gets a new instance.
            TutupKasirForm.Dispose()
        Else
            MessageBox.Show("Password Tidak Sesuai dengan UserID", "Cek Password", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

        ' Columns 0, 1 and 2 must hold period, user id and date. A non-date value in column 2
        ' fails on conversion.
        periode = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(0).Value
        UserId = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(1).Value
        tanggal = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(2).Value
    End Sub
End Class

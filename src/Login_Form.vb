Public Class Login_Form

    Dim user As New Class_USer
    Private Sub simpan_btn_Click(sender As Object, e As EventArgs) Handles simpan_btn.Click
        If user.Login(Username_text.Text, Password_text.Text) = True Then

            'Menampilkan User Aktif 
            MDI.LogutKasirToolStripMenuItem.Text = "Logout"
            MDI.UserAktif.Text = LoginName
            MDI.SebagaiStatus.Text = user.Hakakses_Field
            user.CloseKoneksi()
            Dim JualForm As JualClass = New JualClass
            ' Closed before the printer prompt so that dialog shows alone (under Mono a modal form
            ' disposed here never ends its dialog).
            Me.Close()

            ' Asks for a printer only while none is saved.
            If My.Settings.printerbesar = ("") Then
                PrinterForm.ShowDialog()
            End If

        Else
            MessageBox.Show("User / Password Tidak Sesuai", "Gagal Login", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Username_text.Focus()
        End If
    End Sub

    Private Sub Login_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Username_text.Focus()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Ends the whole process, not just this window, so cancelling sign-in quits the
        ' application.
        Environment.Exit(0)
    End Sub
End Class

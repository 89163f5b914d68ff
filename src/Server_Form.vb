''' <summary>
''' Edits the database settings that GlobalFunction reads at start-up. Saving restarts the
''' program, so the start runs again on the new settings.
''' </summary>
Public Class Server_Form
    Private Sub Server_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ServerTxt.Text = Server
        DatabaseTxt.Text = Database
        UserTxt.Text = User
        PasswordTxt.Text = Password
    End Sub

    Private Sub simpan_btn_Click(sender As Object, e As EventArgs) Handles simpan_btn.Click
        My.Settings.Server = ServerTxt.Text
        My.Settings.Database = DatabaseTxt.Text
        My.Settings.user = UserTxt.Text
        My.Settings.password = PasswordTxt.Text
        My.Settings.Save()
        MessageBox.Show("Setting Server Telah Disimpan, Aplikasi Akan Dimulai Ulang", "Setting Server", MessageBoxButtons.OK, MessageBoxIcon.Information)
        MDI.nobackup = True
        Application.Restart()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class

' Restores a MySQL database from a user-chosen dump file, delegates backups to BackupAll, and
' persists the backup folder and auto-backup flag in application settings, which are loaded into
' the controls when the form opens.
Imports MySql.Data.MySqlClient

Public Class BackupRestoreFrm

    Private Sub BackupRestoreFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxExt1.Text = My.Settings.backup
        CheckBoxAdv1.IntValue = My.Settings.autobackup

    End Sub

    Private Sub BtnBackup_Click(sender As Object, e As EventArgs) Handles BtnBackup.Click
        BackupAll()
    End Sub

    Private Sub BtnRestore_Click(sender As Object, e As EventArgs) Handles BtnRestore.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim namaFile As String
        namaFile = OpenFileDialog1.FileName

        If namaFile = "" Then
        Else
            Me.Cursor = Cursors.WaitCursor
            Dim constr As String
            ' Server, Database, User and Password are read from outside this form, and the port is
            ' fixed at 3306.
            constr = $"Server={Server};Database={Database};uid={User};pwd={Password};Port=3306;charset=utf8;convertzerodatetime=true"
            Dim dbcon As New MySqlConnection
            dbcon.ConnectionString = constr
            Try
                dbcon.Open()
                Dim cmd As New MySqlCommand
                cmd.Connection = dbcon
                Dim back As New MySqlBackup(cmd)
                back.ImportFromFile(namaFile)
            Finally
                dbcon.Close()
                Me.Cursor = Cursors.Default
            End Try
            MessageBox.Show("Database Telah Berhasil Di Restore", "Restore Berhasil", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If


    End Sub

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        FolderBrowserDialog1.ShowNewFolderButton = True
        TextBoxExt1.Text = FolderBrowserDialog1.SelectedPath
        ' The folder is saved at once, so the next form load shows it.
        My.Settings.backup = TextBoxExt1.Text
        My.Settings.Save()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBoxAdv1_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBoxAdv1.CheckStateChanged
        ' The raw IntValue is stored and read back unchanged on load.
        My.Settings.autobackup = CheckBoxAdv1.IntValue
        My.Settings.Save()
    End Sub
End Class

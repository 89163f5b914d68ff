' Lets the user pick a local folder for each folder_drive row and turn a saved sync flag on or
' off. On load, LoadFolder reads folder_drive into DtFolder and copies each row into the grid.
' Clicking column 3 opens a folder picker, writes the path into grid column 2, then updates the
' table row whose idTujuan is in column 0. The checkbox mirrors My.Settings.sinkron, and a test
' button sends one mail.
Imports MySql.Data.MySqlClient
Public Class GDriveForm
    Private DataF As New Mysql_class
    Private DtFolder As New DataTable
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for header clicks, so this skips them.
        If (e.ColumnIndex = 3) AndAlso (e.RowIndex >= 0) Then
            If (FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(2).Value = Me.FolderBrowserDialog1.SelectedPath
                ' The grid cell is already changed before this runs, so if the update throws, the
                ' grid shows a path the table does not hold.
                MySqlHelper.ExecuteNonQuery(DataF.MySqlKoneksi, "Update folder_drive SET path=@path where idTujuan=@idTujuan", New MySqlParameter("@path", FolderBrowserDialog1.SelectedPath), New MySqlParameter("@idTujuan", CStr(DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(0).Value)))
                MessageBox.Show("Data Telah DiUpdate", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If
    End Sub
    Private Sub GDriveForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
    Private Sub GDriveForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call LoadFolder()
        ' Setting Checked here raises CheckedChanged, which saves the same value back.
        If (My.Settings.sinkron = 0) Then
            aktifCHK.Checked = False
        Else
            aktifCHK.Checked = True
        End If
    End Sub
    Private Sub LoadFolder()
        ' Fill appends to existing rows, so both are cleared first to keep repeated loads from
        ' duplicating entries.
        DataGridView1.Rows.Clear()
        DtFolder.Rows.Clear()
        Dim cmd As New MySqlCommand("Select idTujuan,Folder,path from folder_drive", DataF.MySqlKoneksi)
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(DtFolder)
        For i As Integer = 0 To DtFolder.Rows.Count - 1
            ' CStr throws on a DBNull column, so a NULL path stops the load.
            DataGridView1.Rows.Add(New String() {CStr(DtFolder.Rows(i)("idTujuan")), CStr(DtFolder.Rows(i)("Folder")), CStr(DtFolder.Rows(i)("path"))})
        Next
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click

        Me.Close()
    End Sub

    Private Sub aktifCHK_CheckedChanged(sender As Object, e As EventArgs) Handles aktifCHK.CheckedChanged

        If aktifCHK.Checked Then
            My.Settings.sinkron = 1
        Else
            My.Settings.sinkron = 0
        End If
        ' Without Save the flag would last only until the application exits.
        My.Settings.Save()

    End Sub

    Private Sub aktifCHK_LocationChanged(sender As Object, e As EventArgs) Handles aktifCHK.LocationChanged

    End Sub

    Private Sub BtnTest_Click(sender As Object, e As EventArgs) Handles BtnTest.Click
        Dim oMail As New EASendMail.SmtpMail("TryIt")

        oMail.From = New EASendMail.MailAddress("sender@mail.example")
        oMail.To = New EASendMail.AddressCollection("recipient@mail.example")
        oMail.Subject = "Try test Send"
        oMail.TextBody = "Helooo Test Text Body"
        Dim oServer As New EASendMail.SmtpServer("smtp.gmail.com")
        oServer.User = "sender@mail.example"
        oServer.Password = "YOUR_SMTP_PASSWORD"
        oServer.ConnectType = EASendMail.SmtpConnectType.ConnectTryTLS
        oServer.Port = 465

        ' This replaces the ConnectTryTLS set above, so ConnectSSLAuto is the mode used on port
        ' 465.
        oServer.ConnectType = EASendMail.SmtpConnectType.ConnectSSLAuto
        Dim oClient As New EASendMail.SmtpClient()
        oClient.SendMail(oServer, oMail)
        MsgBox("Sent")
    End Sub
End Class

Imports MySql.Data.MySqlClient
Public Class UploadForm
    Dim Upload As New UploadClass

    Private Sub UploadForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LihatHistory()
    End Sub

    Private Sub LihatHistory()
        Upload.DataMutasi()
        Upload.DataHistoryMaster()
        DGMaster.DataSource = Upload.DataSyncMaster
        DGMutasi.DataSource = Upload.DataSyncMutassi
    End Sub

    ''' <summary>
    ''' Writes this store's stock as Folder\{idToko}stok_{ticks}.xml into the idtujuan 4 folder, then
    ''' registers the other stores' packages found there in sync_newdata.
    ''' </summary>
    Private Sub SyncBtn_Click(sender As Object, e As EventArgs) Handles SyncBtn.Click
        Dim Ds As New raltetroDS
        Dim idToko As Integer = Upload.Company.idToko
        Upload.UploadStok.Clear()
        Upload.PrepareUploadStok(idToko)
        ' The typed table Stok{n} starts kodebrg, stok{n}: ApplyForm writes column 1 into masterbrg.
        Ds.Tables("Stok" & idToko).Merge(Upload.UploadStok)
        Upload.LihatFolder(4)
        Dim FileN As String = Upload.Folder & String.Format("\{0}stok_", idToko) & Now.Ticks.ToString & ".xml"
        Ds.WriteXml(FileN)

        Dim Jumlah As Integer = 0
        For Each f As IO.FileInfo In New IO.DirectoryInfo(Upload.Folder).GetFiles("*.xml")
            ' A package name starts with the id of the store that wrote it.
            If Not f.Name.StartsWith(CStr(idToko)) Then Jumlah += AddData(f.Name)
        Next
        LihatHistory()
        MDI.FSCek()
        MessageBox.Show(String.Format("{0} Stok Telah Di Upload, {1} Paket Baru", FileN, Jumlah), "Sync Stok", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Function AddData(ByVal file As String) As Integer
        Dim dr As DataRow = MySqlHelper.ExecuteDataRow(varConString, "select count(*) from sync_newdata where filename=@filename", New MySqlParameter("filename", file))
        If dr(0) = 0 Then
            MySqlHelper.ExecuteNonQuery(varConString, "INSERT INTO sync_newdata (filename, status) VALUES (@filename, 'BELUM APPLY')", New MySqlParameter("filename", file))
            Return 1
        End If
        Return 0
    End Function

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
    End Sub

    Private Sub UploadForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Upload.CloseKoneksi()
        Me.Dispose()
    End Sub
End Class

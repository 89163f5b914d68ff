' Finds XML files under the upload object's folder whose names start with the store id, then
' "mutasi", and contain TextBox1's text, listing each in DataGridView1. Every listed name not yet
' in sync_mutasi is inserted with status 'BELUM APPLY'. AddData returns 1 per new row, so the
' click handler can sum them; only a positive sum triggers the notice, the panel refresh and
' closing.
Imports MySql.Data.MySqlClient

Public Class FolderDropBox
    Private Sub HapusItem_Click(sender As Object, e As EventArgs) Handles HapusItem.Click
        Dim up As New UploadClass
        up.MutasiFolder()
        Dim dProses As String = up.Folder
        Dim d As New IO.DirectoryInfo(dProses)
        Dim TargetFile As String = up.Folder & "\" & TextBox1.Text & ".xml"
        Dim Files() As System.IO.FileInfo
        Dim id As Int32 = 0
        id = up.Company.idToko
        Try
            ' With idToko 7 and text "A" the pattern is "7mutasi*A*.xml", searched in every
            ' subfolder.
            Files = d.GetFiles(String.Format("{0}mutasi*", id) & TextBox1.Text & "*.xml", System.IO.SearchOption.AllDirectories)
            DataGridView1.Rows.Clear()
            For Each f As System.IO.FileInfo In Files
                TargetFile = ""
                TargetFile = f.DirectoryName & "\" & f.Name
                DataGridView1.Rows.Add()
                DataGridView1.Item(0, DataGridView1.Rows.Count - 1).Value = TargetFile
                DataGridView1.Item(1, DataGridView1.Rows.Count - 1).Value = f.Name

                Application.DoEvents()
            Next
            Dim Jumlah As Integer = 0
            For c = 0 To DataGridView1.Rows.Count - 1
                ' Column 1 holds the bare file name, so files sharing a name in different
                ' subfolders add only one row.
                Jumlah = Jumlah + AddData(DataGridView1.Item(1, c).Value)
            Next

            If Jumlah > 0 Then
                MessageBox.Show("Update data Sinkron", "cek Data Sinkron", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Mono's PerformClick does nothing while this dialog disables the main window, so the panel is refreshed directly.
                MDI.FSCek(20)
                Me.Close()
            End If
        Catch nul As NullReferenceException
            MsgBox("Null")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cek Data Sinkron", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Reached after success or any caught exception, since both handlers swallow the error.
        up.CloseKoneksi()
        up.Dispose()
    End Sub

    Private Sub FolderDropBox_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Function AddData(ByVal file As String) As Integer
        Dim jmlhRec As Integer = 0
        Dim SQLCek As String = "select count(*) from sync_mutasi where filename=@filename"

        Dim dr As DataRow = MySqlHelper.ExecuteDataRow(varConString, SQLCek, New MySqlParameter("filename", file))
        ' Inserting only when the count is zero lets the scan be rerun without duplicating rows.
        If dr(0) = 0 Then
            Dim SQL As String = "INSERT INTO sync_mutasi
                         (filename, status)
                        VALUES     (@filename, 'BELUM APPLY')"
            Dim Pfile As New MySqlParameter("filename", file)
            MySqlHelper.ExecuteNonQuery(varConString, SQL, Pfile)
            jmlhRec = jmlhRec + 1
        End If
        AddData = jmlhRec
    End Function
End Class

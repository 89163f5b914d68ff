Imports MySql.Data.MySqlClient
''' <summary>
''' Grid pairing stock codes (Kode Stok) with names (Nama Stok).
''' </summary>
Public Class StokAliasFrm
    ''' <summary>
    ''' Copies each stok_alias row into the grid, code in the first column and name in the second,
    ''' sorted by code.
    ''' </summary>
    Private Sub StokAliasFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        dt.Load(MySqlHelper.ExecuteReader(varConString, "select stok,alias from stok_alias order by stok"))
        For Each row As DataRow In dt.Rows
            DataGridView1.Rows.Add(row(0), row(1))
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' A row without a code is skipped like the empty new row.
            If row.IsNewRow OrElse String.IsNullOrWhiteSpace(CStr(row.Cells(0).Value)) Then Continue For
            ' Upsert per row: a new code is inserted, and one colliding with an existing key has
            ' its alias replaced; parameters keep cell text out of the SQL.
            MySqlHelper.ExecuteNonQuery(varConString, "insert into stok_alias (stok,alias) values (@stok,@alias) on duplicate key update alias=@alias",
                                        New MySqlParameter("stok", CStr(row.Cells(0).Value)), New MySqlParameter("alias", CStr(row.Cells(1).Value)))
        Next
        ' Shown once after the loop, even when every row was skipped.
        MessageBox.Show("Lokasi Stok Sudah Tersimpan", "Simpan", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Grid edits not yet saved are discarded.
        Close()
    End Sub
End Class

Imports MySql.Data.MySqlClient
Public Class Rubah_password
    ''' <summary>
    ''' Asks for confirmation first; only a Yes answer disposes the form, which closes it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MessageBox.Show("Tutup Form Rubah Password", "Konfirmasi Tutup Form", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Me.Dispose()
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Reuses Button1's handler so both buttons share the same confirmation before closing.
        Button1.PerformClick()
    End Sub

    Private Sub Rubah_password_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        user_label.Text = "User Aktif : " + LoginName
    End Sub
    Private myS As Mysql_class = New Mysql_class
    Private Sub simpan_btn_Click(sender As Object, e As EventArgs) Handles simpan_btn.Click
        Dim queCek As MySqlCommand = New MySqlCommand
        Dim jmlRec As Integer
        queCek.Connection = myS.MySqlKoneksi
        ' Counts operator rows where USERID is the logged-in user and the stored SANDI equals the
        ' database's MD5 of the typed old password, so a count above zero means the old password
        ' matched.
        queCek.CommandText = myS.SelectSQL("Count(USERID)", "operator", "", "", "USERID=@userid and SANDI=MD5(@lama)")
        queCek.Parameters.AddWithValue("@userid", LoginName)
        queCek.Parameters.AddWithValue("@lama", Plama_text.Text)


        Try
            ' If the query fails, an error message is shown and the handler returns before any
            ' update is attempted.
            jmlRec = CInt(queCek.ExecuteScalar())
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Ganti Tidak Bisa", MessageBoxButtons.OK, MessageBoxIcon.Error)
            queCek.Dispose()
            Exit Sub
        End Try


        If jmlRec > 0 Then
            ' Reuses the same command, so @userid stays bound from the check; @lama also stays
            ' attached but the update text does not use it.
            queCek.CommandText = myS.UpdateSQL("SANDI=MD5(@baru)", "operator", "USERID=@userid")
            queCek.Parameters.AddWithValue("@baru", Pbaru_text.Text)
            queCek.ExecuteNonQuery()
            MessageBox.Show("Password Telah Di Ganti", "Ganti Bisa", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Password Lama Tidak Sesuai", "Ganti Tidak Bisa", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If


        ' Disposed in both the match and no-match branches.
        queCek.Dispose()
    End Sub
End Class

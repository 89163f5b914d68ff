Imports MySql.Data.MySqlClient
Imports Syncfusion.Windows.Forms

''' <summary>
''' Creating an instance runs the base constructor, which already opens a connection. Each
''' Login_Operator call replaces it through OpenKoneksi.
''' </summary>
Public Class MySql_Login
    Inherits Mysql_class
    Private OperatorKetemu As Boolean = False
    Sub Login_Operator(ByVal login_operator As String, password As String)
        ' A throwing statement is skipped. If ExecuteReader fails, Baca stays Nothing and the
        ' check below sets OperatorKetemu to False.
        On Error Resume Next
        Dim perintah As MySqlCommand
        Dim Baca As MySqlDataReader = Nothing
        OpenKoneksi()
        ' Matches rows whose sandi column equals MySQL's MD5 of the given password, so sandi must
        ' hold those digests.
        perintah = New MySqlCommand("Select * From operator where userid=@userid and sandi=MD5(@sandi)", MySqlKoneksi)
        perintah.Parameters.AddWithValue("@userid", login_operator)
        perintah.Parameters.AddWithValue("@sandi", password)
        Baca = perintah.ExecuteReader
        Baca.Read()
        If Baca IsNot Nothing AndAlso Baca.HasRows Then
            OperatorKetemu = True
        Else
            OperatorKetemu = False
        End If
        Baca.Close()


    End Sub
    Sub Login_Operator(ByVal login_operator As Object)
        Dim perintah As MySqlCommand
        Dim Baca As MySqlDataReader = Nothing

        OpenKoneksi()

        ' Looks up pds_user by username alone; no password takes part. Errors here are not caught.
        perintah = New MySqlCommand("Select * From pds_user where username=@username", MySqlKoneksi)
        perintah.Parameters.AddWithValue("@username", login_operator)
        Baca = perintah.ExecuteReader
        Baca.Read()

        If Baca.HasRows Then
            OperatorKetemu = True
        Else
            OperatorKetemu = False
        End If

        Baca.Close()
        perintah.Dispose()
        Baca.Dispose()
    End Sub

    ''' <summary>
    ''' Reflects the most recent Login_Operator call, and is False before any call.
    ''' </summary>
    ReadOnly Property StatusKetemu As Boolean
        Get
            Return OperatorKetemu
        End Get
    End Property

End Class

Imports MySql.Data.MySqlClient
''' <summary>
''' Holds one operator's fields, set through the properties, and writes them to the operator table;
''' User_Dt keeps the latest query result.
''' </summary>
Public Class Class_USer
    Inherits Mysql_class
    Dim mUsername As String
    Dim Nama As String
    Dim mPassword As String
    Dim Hakakses As String
    'field Tabel
    Dim User_Dt As New DataTable
    ''' <summary>
    ''' Returns the same DataTable instance that Ambildata clears and refills, so a caller holding
    ''' it sees each reload.
    ''' </summary>
    Public ReadOnly Property User_DataTable As DataTable
        Get
            Return User_Dt
        End Get
    End Property
    ''' <summary>
    ''' OpenKoneksi comes first because every command here runs on MySqlKoneksi; a failed first load
    ''' sets Ierror instead of throwing.
    ''' </summary>
    Sub New()
        OpenKoneksi()
        Try
            Ambildata()
            Ierror = False
        Catch ex As Exception
            Ierror = True
        End Try

    End Sub
    ''' <summary>
    ''' With no username, lists all operators except userid 'master' as columns Nama, UserID and
    ''' Akses; otherwise selects one user's row by parameter. Rows are cleared first so Fill does
    ''' not append to the earlier result.
    ''' </summary>
    Public Sub Ambildata(Optional ByVal username As String = "")
        User_Dt.Rows.Clear()
        Dim cmd As New MySqlCommand
        cmd.Connection = MySqlKoneksi
        If username.Length = 0 Then
            cmd.CommandText = "Select nama as Nama, userid as UserID,hak as Akses From operator where userid<>'master'"
        Else
            cmd.CommandText = "Select * From pds_user where userid=@username"
            cmd.Parameters.AddWithValue("@username", username)
        End If
        Dim adapter As New MySqlDataAdapter(cmd)
        adapter.Fill(User_Dt)
    End Sub
    ''' <summary>
    ''' Overwrites the row whose userid equals UsernameLama with the current fields, so renaming
    ''' works by setting Username_Field to the new id and passing the old one; the password is
    ''' stored as MySQL's MD5 of it, matching the two-argument Login.
    ''' </summary>
    Public Sub Update(ByVal UsernameLama As String)
        Dim cmd As New MySqlCommand
        cmd.Connection = MySqlKoneksi
        cmd.CommandText = "Update operator SET userid=@username,sandi=MD5(@password),hak=@hak,nama=@nama where userid=@usernamelama"
        cmd.Parameters.AddWithValue("@username", mUsername)
        cmd.Parameters.AddWithValue("@password", mPassword)
        cmd.Parameters.AddWithValue("@hak", Hakakses)
        cmd.Parameters.AddWithValue("@nama", Nama)
        cmd.Parameters.AddWithValue("@usernamelama", UsernameLama)
        cmd.ExecuteNonQuery()
        Try
            Ambildata()
            Ierror = False
        Catch ex As Exception
            Ierror = True
        End Try
    End Sub
    ''' <summary>
    ''' Adds a row from the four fields; an exception from the insert or the reload sets Ierror.
    ''' </summary>
    Public Sub Insert()
        Dim cmd As New MySqlCommand
        cmd.Connection = MySqlKoneksi
        cmd.CommandText = "Insert Into operator SET userid=@username,sandi=MD5(@password),nama=@nama,hak=@hak"
        cmd.Parameters.AddWithValue("@username", mUsername)
        cmd.Parameters.AddWithValue("@password", mPassword)
        cmd.Parameters.AddWithValue("@hak", Hakakses)
        cmd.Parameters.AddWithValue("@nama", Nama)
        Try
            cmd.ExecuteNonQuery()
            Ambildata()
            Ierror = False
        Catch ex As Exception
            Ierror = True
        End Try

    End Sub
    ''' <summary>
    ''' Counts rows with this userid and ignores any password: a count of 1 gives True, 0 gives
    ''' False.
    ''' </summary>
    Public Function Login(ByVal Username As String) As Boolean
        Dim varibel As Integer
        Dim cmd As New MySqlCommand
        cmd.Connection = MySqlKoneksi
        cmd.CommandText = "select count(*) from operator where userid=@username "
        cmd.Parameters.AddWithValue("@username", Username)
        varibel = CInt(cmd.ExecuteScalar)
        If varibel <> 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' On a match of userid and MD5 password, stores the row's userid in GlobalFunction.LoginName
    ''' and its role in Hakakses, so Hakakses_Field then reports that user's access; no row leaves
    ''' both unchanged.
    ''' </summary>
    Public Function Login(ByVal Username As String, ByVal Password As String) As Boolean
        Dim cmd As New MySqlCommand
        Dim dt As New DataTable
        cmd.Connection = MySqlKoneksi
        cmd.CommandText = "select userid,hak from operator where USERID=@username and SANDI=MD5(@password) "
        cmd.Parameters.AddWithValue("@username", Username)
        cmd.Parameters.AddWithValue("@password", Password)
        Dim adapter As New MySqlDataAdapter(cmd)
        adapter.Fill(dt)
        If dt.Rows.Count > 0 Then
            GlobalFunction.LoginName = CStr(dt.Rows(0)("userid"))
            Hakakses = CStr(dt.Rows(0)("hak"))
            Return True
        Else
            Return False
        End If
    End Function

    Public Property NamaOperator() As String
        Get
            Return Nama
        End Get
        Set(ByVal value As String)
            Nama = value
        End Set
    End Property
    Public Property Username_Field() As String
        Get
            Return mUsername
        End Get
        Set(ByVal value As String)
            mUsername = value
        End Set
    End Property
    ''' <summary>
    ''' Keeps the plain password until Insert or Update hashes it in SQL.
    ''' </summary>
    Public Property Password_Field() As String
        Get
            Return mPassword
        End Get
        Set(ByVal value As String)
            mPassword = value
        End Set
    End Property
    Public Property Hakakses_Field() As String
        Get
            Return Hakakses
        End Get
        Set(ByVal value As String)
            Hakakses = value
        End Set
    End Property
End Class

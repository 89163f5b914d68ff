' Connects to a second MySQL server whose host, user, password, port and database are stored in
' the sync_server table of the local database. ConnectServer reads that row through ReadLocal,
' builds a connection string from it and opens the shared KoneksiServer connection. It reports the
' outcome as a Boolean, and serversj and status expose that connection and its state to callers.
Imports MySql.Data.MySqlClient

Public Class ClassServer
    Inherits Mysql_class
    Dim Server(5) As String
    Dim ServerKon As MySqlConnection
    Private KoneksiServer As New MySqlConnection
    Public ReadOnly Property serversj As MySqlConnection
        Get
            Return KoneksiServer
        End Get
    End Property
    Public ReadOnly Property status As ConnectionState
        Get
            Return KoneksiServer.State
        End Get
    End Property
    Public Sub New()
        OpenKoneksi()

    End Sub
    ''' <summary>
    ''' Copies the first row of sync_server into Server(0) to Server(4) through the inherited
    ''' MySqlKoneksi connection; the reader is closed in Finally even when a column read throws.
    ''' </summary>
    Private Sub ReadLocal()
        Dim dr As MySqlDataReader = MySqlHelper.ExecuteReader(MySqlKoneksi, "Select server,user,pass,port,db from sync_server")
        Try
            dr.Read()
            Server(0) = dr.Item("server")
            Server(1) = dr.Item("user")
            Server(2) = dr.Item("pass")
            Server(3) = dr.Item("port")
            Server(4) = dr.Item("db")
        Finally
            dr.Close()
        End Try
    End Sub
    Public Function ConnectServer() As Boolean
        ReadLocal()
        Dim StrMysql As New MySqlConnectionStringBuilder
        With StrMysql
            .Server = Server(0)
            .Database = Server(4)
            .UserID = Server(1)
            .Password = Server(2)
            Dim MyPort As UInt32 = 3306
            UInt32.TryParse(Server(3), MyPort)
            .Port = MyPort
            ' SSL is used whenever the server offers it. With a server that offers none, accounts
            ' using sha256-based authentication cannot log in unless the client may fetch the
            ' server's RSA public key.
            .SslMode = MySqlSslMode.Preferred
            .AllowPublicKeyRetrieval = True
            KoneksiServer.ConnectionString = .ConnectionString
        End With

        ' Any failure to open, such as a wrong password or an unreachable host, comes back only as
        ' False and the exception is discarded.
        Try
            KoneksiServer.Open()
            Return True
        Catch ex As Exception

            Return False
        End Try

    End Function

End Class

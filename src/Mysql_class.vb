Imports MySql.Data.MySqlClient
Imports Syncfusion.Windows.Forms
Public Class Mysql_class
    Implements System.IDisposable
    ''' <summary>
    ''' This private field hides the module's varConString inside the class. It is fixed when the
    ''' instance is constructed.
    ''' </summary>
    Private varConString As String
    Private Koneksi As MySqlConnection
    Public Ierror As Boolean

    ''' <summary>
    ''' Runs SQL on the given connection, not the instance's own. The adapter opens and closes it if
    ''' it is closed.
    ''' </summary>
    Public Function CustomDt(ByVal SQL As String, ByVal Koneksi As MySqlConnection) As DataTable
        Dim Cmd As New MySqlCommand
        Dim Dt As New DataTable
        Cmd.Connection = Koneksi
        Cmd.CommandText = SQL
        Dim da As New MySqlDataAdapter(Cmd)
        da.Fill(Dt)
        Cmd.Dispose()
        da.Dispose()
        Return Dt
    End Function

    Public Sub New()
        varConString = GetConnectionString()
        OpenKoneksi()
    End Sub
    Public Function SelectSQL(ByVal Field As String, ByVal From As String,
                              Optional GroupBy As String = "", Optional OrderBy As String = "",
                              Optional ByVal Where As String = "") As String
        If Where <> "" Then
            Where = String.Format("Where {0}", Where)
        End If
        ' Where is placed before GroupBy and OrderBy. Those two are inserted verbatim, so callers
        ' must include the "Group By"/"Order By" keywords themselves. For example, ("*", "barang",
        ' "", "Order By id", "id>1") gives "Select * From barang Where id>1  Order By id".
        Return String.Format("Select {0} From {1} {4} {2} {3}", Field, From, GroupBy, OrderBy, Where)
    End Function

    Public Function DeleteSQL(ByVal From As String, ByVal Where As String) As String
        Return String.Format("Delete From {0} Where {1}", From, Where)
    End Function

    Public Function UpdateSQL(ByVal Field As String, ByVal Table As String, ByVal Where As String) As String
        Return String.Format("Update {0} SET {1} Where {2}", Table, Field, Where)
    End Function

    Public Function InsertSQL(ByVal Field As String, ByVal Table As String) As String
        Return String.Format("Insert Into {0} SET {1} ", Table, Field)
    End Function

    Public Property Errorinsert As Boolean
        Set(value As Boolean)
            Ierror = value
        End Set

        Get
            ' Assigning to the property name sets the return value, so the getter mirrors Ierror.
            Errorinsert = Ierror
        End Get
    End Property

    Public Sub ErrorLog(ByVal ErrorLog As String)
        ' Only the message is escaped; the first and last columns get empty strings. ExecSQL's
        ' result is ignored.
        ExecSQL("insert into pds_error VALUES('','" & MySqlHelper.EscapeString(ErrorLog) & "','')")
    End Sub
    Public Function ExecSQL(ByVal SQL As String) As Boolean
        ' MySqlScript runs SQL that may hold several statements. Any exception becomes a False
        ' return and is not passed on.
        Dim MyScript As New MySqlScript(Koneksi, SQL)
        Try
            MyScript.Execute()
            Return True
        Catch ma As Exception
            Return False
        End Try
    End Function

    Public Sub OpenKoneksi()
        Try
            ' The previous connection is disposed, so any MySqlKoneksi reference taken earlier
            ' stops working after this call.
            If Koneksi IsNot Nothing Then Koneksi.Dispose()
            Koneksi = New MySqlConnection(varConString)
            If Koneksi.State = ConnectionState.Closed Then Koneksi.Open()
        Catch ex As MySqlException
            MessageBox.Show("Database Tidak Dapat DiAkses " & ex.Message, "Database Akses Gagal", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub CloseKoneksi()
        ' After this, the instance needs OpenKoneksi again before running queries.
        Koneksi.Close()
        Koneksi.Dispose()
    End Sub

    Public ReadOnly Property MySqlKoneksi As MySqlConnection
        Get
            Return Koneksi
        End Get
    End Property
    Public ReadOnly Property StatusKoneksi As String
        Get
            Dim Hasil As String
            If Koneksi.State = ConnectionState.Closed Then
                ' Every state other than Closed, including Connecting or Broken, reports "Buka".
                Hasil = "Tutup"
            Else
                Hasil = "Buka"
            End If
            Return Hasil
        End Get
    End Property
    Public ReadOnly Property Company As SoftwareCompany
        Get
            Dim sq As New MySqlCommand("Select * from company", Koneksi)

            Dim da As New MySqlDataAdapter(sq)
            Dim dt As New DataTable
            ' ExecuteDataRow takes the connection string and opens its own connection, so the
            ' first row of company is read independently of Koneksi.
            Dim cmp As DataRow = MySqlHelper.ExecuteDataRow(varConString, sq.CommandText)
            ' Company here is the implicit return variable of the getter, filled field by field.
            Company.nama = CStr(cmp("nama"))
            Company.alamat = CStr(cmp("alamat"))
            Company.telp = CStr(cmp("telp"))
            Company.idToko = CInt(cmp("id"))
            Return Company

        End Get

    End Property

    Public ReadOnly Property ConString As String
        Get
            Return varConString
        End Get
    End Property
    Public ReadOnly Property ServerName As String
        Get
            ' Returns the module's Server setting, not a value held by this instance.
            Return Server
        End Get


    End Property

    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Only the first call acts; later calls just set the flag again.
        If Not Me.disposedValue Then
            If disposing Then Me.Koneksi.Close()
            Me.Koneksi.Dispose()
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
    End Sub

    ''' <summary>
    ''' A value type, so each read of Company hands back its own copy.
    ''' </summary>
    Structure SoftwareCompany
        Public nama As String
        Public alamat As String
        Public telp As String
        Public idToko As Integer
    End Structure

End Class

' Keeps cashier periods in the periodekasir table, using the connection and SQL builders of
' Mysql_class. Creating the object looks for an OPEN row and, if there is one, loads its number
' and opening cash. A caller sets FUserId and FJumahAwalKas and then calls MulaiPeriode, which
' numbers and inserts a new row and sets FTransaksiAktif and FUserAktif. The Grab methods refill
' the two DataTables exposed as DPeriodeAktif and DPeriodePasif.
Imports MySql.Data.MySqlClient

Public Class PeriodeKasirClass
    Inherits Mysql_class
    Private noperiode As Decimal
    Private TransaksiAktif As String
    Private UserAktif As String
    Private PeriodeAktif As New DataTable
    Private PeriodeClosed As New DataTable
    Dim userid As String
    Dim tgltutup As String
    Dim jumlahawalkas As Decimal
    Dim totalpenjualan As Decimal
    Dim setoran As Decimal
    ''' <summary>
    ''' The constructor queries the database, so the base class connection has to be usable when the
    ''' object is created.
    ''' </summary>
    Sub New()
        If CekPeriodeAktif() = True Then
            PeriodeA()
        End If

    End Sub
    'FTransaki aktif berisikan nomor periode transaki dengan mlai buka sampai tudup 
    Property FTransaksiAktif() As String
        Get
            Return TransaksiAktif
        End Get
        Set(value As String)
            TransaksiAktif = value
        End Set
    End Property

    Property FUserAktif() As String
        Get
            Return UserAktif
        End Get
        Set(value As String)
            UserAktif = value
        End Set
    End Property
    'gunakan sub ini jika periode berawal/buka 
    Sub MulaiPeriode()
        Dim sqlCMD As String
        sqlCMD = InsertSQL("noperiode=@noperiode,userid=@userid,jumlahawalkas=@jumlahawalkas", "periodekasir")
        Dim cmd As New MySqlCommand
        With cmd
            .CommandText = sqlCMD
            .Connection = MySqlKoneksi
        End With
        ' The number is read from the table just before the insert, so any value set through
        ' FNoPeriode is overwritten here.
        BuatNo()
        cmd.Parameters.AddWithValue("@noperiode", noperiode)
        cmd.Parameters.AddWithValue("@userid", userid)
        cmd.Parameters.AddWithValue("@jumlahawalkas", jumlahawalkas)

        cmd.ExecuteNonQuery()
        ' The active number and user are set only after the insert succeeds; if ExecuteNonQuery
        ' throws, both keep their previous values.
        TransaksiAktif = noperiode.ToString
        UserAktif = userid
    End Sub
    Private Sub BuatNo()
        Dim cmd As New MySqlCommand

        ' IFNULL turns the MAX of an empty table, which is NULL, into 0, so the first period gets
        ' number 1.
        cmd.CommandText = SelectSQL("IFNULL(Max(noperiode),0)", "periodekasir", "", "", "")
        cmd.Connection = MySqlKoneksi
        ' The next number is the highest existing number plus one, so a highest of 7 gives 8.
        noperiode = cmd.ExecuteScalar + 1
        cmd.Dispose()
    End Sub

    Function CekPeriodeAktif() As Boolean
        Dim Ada As Integer = 0
        Dim sqlCMD As String
        sqlCMD = SelectSQL("Count(noperiode)", "periodekasir", "", "", "status='OPEN'")
        Dim cmd As New MySqlCommand
        cmd.CommandText = sqlCMD
        cmd.Connection = MySqlKoneksi
        ' The count from ExecuteScalar is converted implicitly to Integer; two OPEN rows give 2
        ' and still return just True.
        Ada = cmd.ExecuteScalar
        If Ada > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    Sub PeriodeA()
        Dim Reader As MySqlDataReader
        Dim TelahAda As Integer = 0
        Dim mCari As String

        Dim cmd As New MySqlCommand
        cmd.CommandText = SelectSQL("noperiode,jumlahawalkas", "periodekasir", "", "", "status='OPEN'")
        cmd.Connection = MySqlKoneksi
        Reader = cmd.ExecuteReader
        ' With no OPEN row nothing is read and the fields keep their previous values; with several
        ' OPEN rows only the first one returned is used.
        If Reader.HasRows Then

            Reader.Read()

            mCari = Reader.Item("noperiode")

            TransaksiAktif = mCari
            jumlahawalkas = Reader.Item("jumlahawalkas")
            Reader.Close()

        End If
    End Sub


    'Grabing perio aktif 
    Sub GrabPeriodeAktif()
        ' Only the rows are cleared, so the columns made by the first Fill stay and later fills
        ' reuse them.
        PeriodeAktif.Rows.Clear()
        Dim cmd As New MySqlCommand
        cmd.Connection = MySqlKoneksi
        ' Columns are renamed Periode, UserID and Open, and the open time is formatted as day,
        ' month name, year and a 12-hour time with no AM/PM.
        cmd.CommandText = SelectSQL("noperiode as Periode,userid as UserID,DATE_FORMAT(tgl_create,'%d %M %Y %h:%i') as Open", "periodekasir", "", "", "status='Open'")
        Dim adapter As New MySqlDataAdapter(cmd)
        adapter.Fill(PeriodeAktif)
        cmd.Dispose()
        adapter.Dispose()
    End Sub
    Sub GrabPeriodeClosed()
        ' DataTable.Clear removes the rows but keeps the columns, so repeated calls add no new
        ' columns.
        PeriodeClosed.Clear()
        Dim cmd As New MySqlCommand
        cmd.Connection = MySqlKoneksi
        cmd.CommandText = SelectSQL("noperiode,userid,tgl_create", "periodekasir", "", "", "status='Closed'")
        Dim adapter As New MySqlDataAdapter(cmd)
        adapter.Fill(PeriodeClosed)
        cmd.Dispose()
        adapter.Dispose()
    End Sub

    ''' <summary>
    ''' The getter returns the same table that GrabPeriodeAktif fills, so a bound grid sees each
    ''' refill; setting it replaces the table that later refills go into.
    ''' </summary>
    Property DPeriodeAktif() As DataTable
        Get
            Return PeriodeAktif
        End Get
        Set(value As DataTable)
            PeriodeAktif = value
        End Set
    End Property
    Property DPeriodePasif() As DataTable
        Get
            Return PeriodeClosed
        End Get
        Set(value As DataTable)
            PeriodeClosed = value
        End Set
    End Property


    Property FNoPeriode As Decimal
        Get
            Return noperiode
        End Get
        Set(value As Decimal)
            noperiode = value
        End Set
    End Property
    Property FUserId As String
        Get
            Return userid
        End Get
        Set(value As String)
            userid = value
        End Set
    End Property
    Property FTglTutup As String
        Get
            Return tgltutup
        End Get
        Set(value As String)
            tgltutup = value
        End Set
    End Property
    Property FJumahAwalKas As Decimal
        Get
            Return jumlahawalkas
        End Get
        Set(value As Decimal)
            jumlahawalkas = value
        End Set
    End Property
    Property FTotalPenjualan As Decimal
        Get
            Return totalpenjualan
        End Get
        Set(value As Decimal)
            totalpenjualan = value
        End Set
    End Property

    Property FSetoran As Decimal
        Get
            Return setoran
        End Get
        Set(value As Decimal)
            setoran = value
        End Set
    End Property
End Class
'Reader.Hasrows dilakukan utk mengecek apakha recordset hasil query ada isinya kalau ada true kalau tidak false 
'Kapan diperlukan ketika kita melakukan query berbentuk select dengan condtion yang menemukan hasil kosong dimana untuk query berbntuk Inser/Update/Delet kita bisa menggunakan cmd.Excuenonquery 

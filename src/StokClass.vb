' Records stock-card movements for one item at one location by appending rows to the table named
' kartustok plus the location text; each row holds a reference, the quantity in or out, the
' running balance and cost and value figures. A caller fills the item code, reference, quantity
' and cost (and, for the R variants, the date) through the properties, then calls one insert
' method with the location. Each insert first runs a check that seeds an opening SALDOAWAL row
' when the item has no rows in that table yet. It then runs a lookup that loads the current
' balance from the matching stok column of masterbrg into shared fields, and finally computes and
' writes the new row from those fields. The R variants work through the inherited MySqlKoneksi
' connection instead of opening their own.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Data
Imports MySql.Data.Types

''' <summary>
''' Holds one pending movement in private fields that every method reads and overwrites, so an
''' instance carries the state of the last call; the lookup methods reset the balance and old cost
''' fields on every insert.
''' </summary>
Public Class StokClass
    Inherits Mysql_class

    Private noreferensi_cl, kodebrg_cl, namabrg_cl, satuan_cl As String
    ''' <summary>
    ''' saldo_cl is the balance before the movement; it is reloaded from masterbrg by LastStok or
    ''' LastStokR at the start of every insert, so any earlier value is replaced.
    ''' </summary>
    Private masuk_cl, keluar_cl, saldo_cl As Decimal
    ''' <summary>
    ''' saldobaru is the balance after the movement and is written as the row's saldo;
    ''' hargapokoklama is set to 0 by both lookup methods.
    ''' </summary>
    Private saldobaru, hargapokoklama As Decimal
    Private hargapokok_cl As Decimal
    Private nilai_cl As Decimal
    Private hargapokoksaldo_cl As Decimal
    Private nilaisaldo_cl As Decimal
    Private DTMasuk As New DataTable
    Private DTKeluar As New DataTable
    Private DTKartuStok As New DataTable
    ''' <summary>
    ''' Only the R variants write this value, into the tgl column.
    ''' </summary>
    Public Property TGl As DateTime

        Get
            Return _tgl
        End Get
        Set(value As DateTime)
            _tgl = value
        End Set
    End Property

    Private _tgl As DateTime
    Private comcek As New MySqlCommand

    ''' <summary>
    ''' Receipt without cost valuation: writes the incoming quantity and the new balance, while both
    ''' value columns are written as zero.
    ''' </summary>
    Public Sub InsertMasuk(lokasi As String)

        ' The seeding check must run before the insert so that an item's first movement is
        ' preceded by its SALDOAWAL row.
        cekStok(kodebrg_cl, lokasi)
        LastStok(kodebrg_cl, lokasi)

        '=====hitung saldo stok para============
        Try
            ' The balance cost is taken straight from the incoming cost, with no averaging against
            ' the old balance.
            hargapokoksaldo_cl = hargapokok_cl
        Catch ex As Exception
            hargapokoksaldo_cl = hargapokok_cl
        End Try
        ' The new balance adds the receipt to the masterbrg stock, for example 10 on hand plus 5
        ' received gives 15.
        saldobaru = masuk_cl + saldo_cl


        nilai_cl = 0
        nilaisaldo_cl = 0

        Using MySqlKoneksi As New MySqlConnection(GlobalFunction.varConString)

            MySqlKoneksi.Open()

            Dim strSql As String
            ' The location is pasted into the table name, so it must name an existing kartustok
            ' table suffix; all values go in as parameters.
            strSql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,
                   kodebrg=@kodebrg,masuk=@masuk,
                   saldo=@saldobaru,hargapokok=@hargapokok,nilai=@nilai,
                   hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", lokasi)

            Dim MySqlcom As New MySqlCommand
            MySqlcom.CommandText = strSql

            Dim param() = {New MySqlParameter("@noreferensi", noreferensi_cl),
                       New MySqlParameter("@kodebrg", kodebrg_cl),
                       New MySqlParameter("@saldobaru", saldobaru),
                       New MySqlParameter("@hargapokok", hargapokok_cl),
                       New MySqlParameter("@nilai", nilai_cl),
                       New MySqlParameter("@hargapokoksaldo", hargapokoksaldo_cl),
                       New MySqlParameter("@nilaisaldo", nilaisaldo_cl),
                       New MySqlParameter("@masuk", masuk_cl)}

            ' Parameters are matched by name, so their order in the array does not have to follow
            ' the SQL text.
            MySqlHelper.ExecuteNonQuery(MySqlKoneksi, strSql, param)

            MySqlKoneksi.Close()

        End Using


    End Sub

    ''' <summary>
    ''' Same as InsertMasuk but writes the TGl date, and its check and lookup use the shared
    ''' connection and give no zero fallback when the item is missing from masterbrg.
    ''' </summary>
    Public Sub InsertMasukR(lokasi As String)

        cekStokR(kodebrg_cl, lokasi)
        LastStokR(kodebrg_cl, lokasi)

        '=====hitung saldo stok para============
        Try
            hargapokoksaldo_cl = hargapokok_cl
        Catch ex As Exception
            hargapokoksaldo_cl = hargapokok_cl
        End Try
        saldobaru = masuk_cl + saldo_cl


        nilai_cl = 0
        nilaisaldo_cl = 0

        Using MySqlKoneksi As New MySqlConnection(GlobalFunction.varConString)

            MySqlKoneksi.Open()

            Dim strSql As String
            ' tgl is the only column added compared with InsertMasuk.
            strSql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,
                   kodebrg=@kodebrg,masuk=@masuk,tgl=@tgl,
                   saldo=@saldobaru,hargapokok=@hargapokok,nilai=@nilai,
                   hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", lokasi)

            Dim MySqlcom As New MySqlCommand
            MySqlcom.CommandText = strSql

            Dim param() = {New MySqlParameter("@noreferensi", noreferensi_cl),
                       New MySqlParameter("@kodebrg", kodebrg_cl),
                       New MySqlParameter("@saldobaru", saldobaru),
                       New MySqlParameter("@hargapokok", hargapokok_cl),
                       New MySqlParameter("@nilai", nilai_cl),
                       New MySqlParameter("@hargapokoksaldo", hargapokoksaldo_cl),
                       New MySqlParameter("@nilaisaldo", nilaisaldo_cl),
                       New MySqlParameter("@masuk", masuk_cl),
                       New MySqlParameter("@tgl", _tgl)}

            MySqlHelper.ExecuteNonQuery(MySqlKoneksi, strSql, param)

            MySqlKoneksi.Close()

        End Using


    End Sub

    ''' <summary>
    ''' Receipt with valuation: computes a weighted average cost for the new balance and writes
    ''' non-zero value columns.
    ''' </summary>
    Public Sub InsertMasuk_Manual(lokasi As String)

        cekStok(kodebrg_cl, lokasi)
        LastStok(kodebrg_cl, lokasi)

        '=====hitung saldo stok para============
        Try
            ' Weighted average of old and incoming cost; since LastStok leaves hargapokoklama at
            ' 0, saldo 10, masuk 5 and cost 2000 give (0 + 10000) / 15 = 666.67.
            hargapokoksaldo_cl = ((hargapokoklama * saldo_cl) + (hargapokok_cl * masuk_cl)) / (masuk_cl + saldo_cl)
        Catch ex As Exception
            ' Decimal division by zero throws, so when masuk plus saldo is 0 the incoming cost is
            ' used as the balance cost.
            hargapokoksaldo_cl = hargapokok_cl
        End Try
        saldobaru = masuk_cl + saldo_cl

        ' Both values are priced on the whole new balance, for example 15 units at 2000 give nilai
        ' 30000, and at the average 666.67 give nilaisaldo about 10000.
        nilai_cl = saldobaru * hargapokok_cl
        nilaisaldo_cl = saldobaru * hargapokoksaldo_cl

        Using MySqlKoneksi As New MySqlConnection(GlobalFunction.varConString)

            MySqlKoneksi.Open()

            Dim strSql As String
            strSql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,
                   kodebrg=@kodebrg,masuk=@masuk,
                   saldo=@saldobaru,hargapokok=@hargapokok,nilai=@nilai,
                   hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", lokasi)

            Dim MySqlcom As New MySqlCommand
            ' The command is bound to the connection opened just above, which ExecuteNonQuery
            ' needs.
            MySqlcom.Connection = MySqlKoneksi
            MySqlcom.CommandText = strSql
            MySqlcom.Parameters.AddWithValue("@noreferensi", noreferensi_cl)
            MySqlcom.Parameters.AddWithValue("@kodebrg", kodebrg_cl)
            MySqlcom.Parameters.AddWithValue("@masuk", masuk_cl)
            MySqlcom.Parameters.AddWithValue("@saldobaru", saldobaru)
            MySqlcom.Parameters.AddWithValue("@hargapokok", hargapokok_cl)
            MySqlcom.Parameters.AddWithValue("@nilai", nilai_cl)
            MySqlcom.Parameters.AddWithValue("@hargapokoksaldo", hargapokoksaldo_cl)
            MySqlcom.Parameters.AddWithValue("@nilaisaldo", nilaisaldo_cl)

            MySqlcom.ExecuteNonQuery()

            MySqlKoneksi.Close()

        End Using


    End Sub

    ''' <summary>
    ''' Issue with valuation: lowers the balance by the outgoing quantity and prices the remaining
    ''' balance.
    ''' </summary>
    Public Sub InsertKeluar(lokasi As String)

        cekStok(kodebrg_cl, lokasi)
        LastStok(kodebrg_cl, lokasi)
        ' A zero cost falls back to the old cost, which LastStok has just set to 0, so the cost
        ' stays zero in that case.
        If hargapokok_cl = 0 Then
            hargapokok_cl = hargapokoklama
        End If

        '=====hitung saldo stok para============
        Try
            ' An issue receives nothing, so the average is the old cost over the old balance.
            hargapokoksaldo_cl = (hargapokoklama * saldo_cl) / saldo_cl
        Catch ex As Exception
            ' When the old balance is 0 the division throws, and the issue cost is used instead.
            hargapokoksaldo_cl = hargapokok_cl
        End Try
        ' No check keeps the balance from going negative: saldo 2 and keluar 5 write a balance of
        ' -3.
        saldobaru = saldo_cl - keluar_cl

        ' Both values are priced on the remaining balance, for example 7 units at 1500 give 10500.
        nilai_cl = saldobaru * hargapokok_cl
        nilaisaldo_cl = saldobaru * hargapokoksaldo_cl

        Using MySqlKoneksi As New MySqlConnection(GlobalFunction.varConString)

            MySqlKoneksi.Open()

            Dim strSql As String
            strSql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,
                   kodebrg=@kodebrg,keluar=@keluar,
                   saldo=@saldobaru,hargapokok=@hargapokok,nilai=@nilai,
                   hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", lokasi)

            Dim MySqlcom As New MySqlCommand
            MySqlcom.Connection = MySqlKoneksi
            MySqlcom.CommandText = strSql
            MySqlcom.Parameters.AddWithValue("@noreferensi", noreferensi_cl)
            MySqlcom.Parameters.AddWithValue("@kodebrg", kodebrg_cl)
            MySqlcom.Parameters.AddWithValue("@keluar", keluar_cl)
            MySqlcom.Parameters.AddWithValue("@saldobaru", saldobaru)
            MySqlcom.Parameters.AddWithValue("@hargapokok", hargapokok_cl)
            MySqlcom.Parameters.AddWithValue("@nilai", nilai_cl)
            MySqlcom.Parameters.AddWithValue("@hargapokoksaldo", hargapokoksaldo_cl)
            MySqlcom.Parameters.AddWithValue("@nilaisaldo", nilaisaldo_cl)

            ' ExecuteNonQuery returns the number of affected rows.
            Dim bla As Integer = MySqlcom.ExecuteNonQuery

            MySqlKoneksi.Close()

        End Using

    End Sub

    ''' <summary>
    ''' Issue for the R path: takes the given cost as the balance cost without any average or
    ''' zero-cost fallback, and writes the TGl date.
    ''' </summary>
    Public Sub InsertKeluarR(lokasi As String)


        cekStokR(kodebrg_cl, lokasi)
        LastStokR(kodebrg_cl, lokasi)

        '=====hitung saldo stok para============
        hargapokoksaldo_cl = hargapokok_cl

        saldobaru = saldo_cl - keluar_cl

        nilai_cl = saldobaru * hargapokok_cl
        nilaisaldo_cl = saldobaru * hargapokoksaldo_cl

        Dim strSql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,
                   kodebrg=@kodebrg,keluar=@keluar,tgl=@tgl,
                   saldo=@saldobaru,hargapokok=@hargapokok,nilai=@nilai,
                   hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", lokasi)

        Dim MySqlcom As New MySqlCommand
        ' MySqlKoneksi is inherited and is not opened here, so the caller must have it open before
        ' this call.
        MySqlcom.Connection = MySqlKoneksi
        MySqlcom.CommandText = strSql
        MySqlcom.Parameters.AddWithValue("@noreferensi", noreferensi_cl)
        MySqlcom.Parameters.AddWithValue("@kodebrg", kodebrg_cl)
        MySqlcom.Parameters.AddWithValue("@keluar", keluar_cl)
        MySqlcom.Parameters.AddWithValue("@saldobaru", saldobaru)
        MySqlcom.Parameters.AddWithValue("@hargapokok", hargapokok_cl)
        MySqlcom.Parameters.AddWithValue("@nilai", nilai_cl)
        MySqlcom.Parameters.AddWithValue("@hargapokoksaldo", hargapokoksaldo_cl)
        MySqlcom.Parameters.AddWithValue("@nilaisaldo", nilaisaldo_cl)
        MySqlcom.Parameters.AddWithValue("@tgl", _tgl)

        Dim bla As Integer = MySqlcom.ExecuteNonQuery

    End Sub

    ''' <summary>
    ''' Seeds the item's stock card: when the kartustok table for the location holds no row for the
    ''' item code, inserts a SALDOAWAL row with zero balance and zero costs.
    ''' </summary>
    Private Sub cekStok(kodebrglast As String, lokasi As String)
        Dim cek As New MySqlCommand
        Dim kodebrgbandingkan As String = ""
        Dim noreferensi1 = "SALDOAWAL"
        Dim stokawal As Integer
        Dim jumbaris As Integer = 0
        Dim masuk1 As Decimal = 0
        Dim keluar1 As Decimal = 0
        Dim saldo1 As Decimal = 0
        ' count(*) always returns one row, so dr holds the item's row count for this location.
        Dim dr As DataRow = MySqlHelper.ExecuteDataRow(varConString, String.Format("select count(*) from kartustok{0} where kodebrg=@kodebrg",
                                                       lokasi), New MySqlParameter("@kodebrg", kodebrglast))
        Dim cekstok1 As Integer
        ' A NULL count is treated as zero rows, which leads to seeding.
        If dr.IsNull(0) Then
            cekstok1 = 0
        Else
            cekstok1 = dr(0)
        End If

        ' Only an item with no rows at all is seeded; an item with any earlier movement is left as
        ' is.
        If cekstok1 = 0 Then 'STOK KOSONG
            Using MySqlKoneksi As New MySqlConnection(GlobalFunction.varConString)

                MySqlKoneksi.Open()

                Dim strSql As String
                strSql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,
                       kodebrg=@kodebrg,saldo=@saldoawal,hargapokok=@hargaawal,nilai=@nilaiawal,
                       hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", lokasi)


                Dim MySqlcom As New MySqlCommand
                MySqlcom.Connection = MySqlKoneksi
                MySqlcom.CommandText = strSql
                MySqlcom.Parameters.AddWithValue("@noreferensi", noreferensi1)
                MySqlcom.Parameters.AddWithValue("@kodebrg", kodebrglast)
                ' stokawal is never assigned, so it is 0 and the opening row carries a zero
                ' balance.
                MySqlcom.Parameters.AddWithValue("@saldoawal", stokawal)
                MySqlcom.Parameters.AddWithValue("@hargaawal", 0)
                MySqlcom.Parameters.AddWithValue("@nilaiawal", 0)
                MySqlcom.Parameters.AddWithValue("@hargapokoksaldo", 0)
                MySqlcom.Parameters.AddWithValue("@nilaisaldo", 0)

                MySqlcom.ExecuteNonQuery()

                MySqlKoneksi.Close()

            End Using


        End If

    End Sub

    ''' <summary>
    ''' Same seeding as cekStok but through the shared MySqlKoneksi, also writing the TGl date into
    ''' the opening row.
    ''' </summary>
    Private Sub cekStokR(kodebrglast As String, lokasi As String)
        Dim cek As New MySqlCommand
        Dim kodebrgbandingkan As String = ""
        Dim noreferensi1 = "SALDOAWAL"
        Dim stokawal As Integer
        Dim jumbaris As Integer = 0
        Dim masuk1 As Decimal = 0
        Dim keluar1 As Decimal = 0
        Dim saldo1 As Decimal = 0
        ' MySQL returns count(*) as a 64-bit integer, which CInt narrows to Integer for the
        ' comparison.
        Dim cekstok1 As Integer = CInt(MySqlHelper.ExecuteScalar(MySqlKoneksi, String.Format("select count(*) from kartustok{0} where kodebrg=@kodebrg",
                                                                                             lokasi), New MySqlParameter("@kodebrg", kodebrglast)))
        If cekstok1 = 0 Then 'STOK KOSONG
            Dim strSql As String
            strSql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,tgl=@tgl,
                       kodebrg=@kodebrg,saldo=@saldoawal,hargapokok=@hargaawal,nilai=@nilaiawal,
                       hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", lokasi)

            Dim MySqlcom As New MySqlCommand
            MySqlcom.Connection = MySqlKoneksi
            MySqlcom.CommandText = strSql
            MySqlcom.Parameters.AddWithValue("@noreferensi", noreferensi1)
            MySqlcom.Parameters.AddWithValue("@kodebrg", kodebrglast)
            MySqlcom.Parameters.AddWithValue("@saldoawal", stokawal)
            MySqlcom.Parameters.AddWithValue("@tgl", _tgl)
            MySqlcom.Parameters.AddWithValue("@hargaawal", 0)
            MySqlcom.Parameters.AddWithValue("@nilaiawal", 0)
            MySqlcom.Parameters.AddWithValue("@hargapokoksaldo", 0)
            MySqlcom.Parameters.AddWithValue("@nilaisaldo", 0)

            MySqlcom.ExecuteNonQuery()

        End If

    End Sub

    ''' <summary>
    ''' Loads the item's current stock for the location from masterbrg into saldo_cl, the base for
    ''' every new balance.
    ''' </summary>
    Public Sub LastStok(KodeBrgLast As String, lokasi As String)

        Dim strSql As String
        strSql = String.Format("Select stok{0} From masterbrg  
                where kodebrg=@kodebrg", lokasi)

        Dim data As DataRow = MySqlHelper.ExecuteDataRow(GlobalFunction.varConString, strSql, New MySqlParameter("@kodebrg", KodeBrgLast))

        ' An item missing from masterbrg is treated as zero stock.
        If IsNothing(data) Then
            saldo_cl = 0
            hargapokoklama = 0

        Else
            ' A NULL stock value arrives as DBNull, which cannot be converted to Decimal and
            ' throws here.
            saldo_cl = data.Item(0)
            ' The old cost is reset to 0 in both branches, which the average formulas in the
            ' insert methods then use.
            hargapokoklama = 0
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as LastStok, but with no Nothing check: an item missing from masterbrg makes
    ''' data Nothing and reading Item(0) throws.
    ''' </summary>
    Public Sub LastStokR(KodeBrgLast As String, lokasi As String)

        Dim strSql As String
        strSql = String.Format("Select stok{0} From masterbrg  
                where kodebrg=@kodebrg", lokasi)

        Dim MySqlcom As New MySqlCommand
        MySqlcom.Connection = MySqlKoneksi
        MySqlcom.CommandText = strSql


        Dim data As DataRow = MySqlHelper.ExecuteDataRow(GlobalFunction.varConString, strSql, New MySqlParameter("@kodebrg", KodeBrgLast))

        saldo_cl = data.Item(0)
        hargapokoklama = 0


    End Sub

    ''' <summary>
    ''' Reads a decimal column as text, giving "0" for a NULL value; both results pass through
    ''' implicit conversion to String.
    ''' </summary>
    Public Function SafeNull(ByVal data As MySqlDataReader, ByVal Colom As Integer) As String
        If data.IsDBNull(Colom) = True Then Return 0
        Return data.GetDecimal(Colom)
    End Function

    Public Property FNoReferensi() As String

        Get
            Return noreferensi_cl
        End Get
        Set(ByVal value As String)
            noreferensi_cl = value
        End Set
    End Property
    Public Property FKodeBrg() As String

        Get
            Return kodebrg_cl
        End Get
        Set(ByVal value As String)
            kodebrg_cl = value
        End Set
    End Property
    Public ReadOnly Property FNamaBrg() As String

        Get
            Return namabrg_cl
        End Get

    End Property
    Public ReadOnly Property Fsatuan() As String
        Get
            Return satuan_cl
        End Get
    End Property
    ''' <summary>
    ''' The Double value is converted to the Decimal field on set, so values outside the Decimal
    ''' range or NaN throw.
    ''' </summary>
    Public Property FMasuk() As Double

        Get
            Return masuk_cl
        End Get
        Set(ByVal value As Double)
            masuk_cl = value
        End Set
    End Property
    Public Property FKeluar() As Double

        Get
            Return keluar_cl
        End Get
        Set(ByVal value As Double)
            keluar_cl = value
        End Set
    End Property
    Public Property FHargaPokok() As Decimal

        Get
            Return hargapokok_cl
        End Get
        Set(ByVal value As Decimal)
            hargapokok_cl = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this before an insert has no effect, because the lookup overwrites saldo_cl first.
    ''' </summary>
    Public Property FSaldo() As Double

        Get
            Return saldo_cl
        End Get
        Set(ByVal value As Double)
            saldo_cl = value
        End Set
    End Property
    ''' <summary>
    ''' Overwritten by every insert method, so it reads the value of the last insert.
    ''' </summary>
    Public Property FNilai() As Decimal

        Get
            Return nilai_cl
        End Get
        Set(ByVal value As Decimal)
            nilai_cl = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only because the insert methods compute it; it shows the balance cost of the last
    ''' insert.
    ''' </summary>
    Public ReadOnly Property FHargaPokokSaldo() As Decimal

        Get
            Return hargapokoksaldo_cl
        End Get

    End Property

    ''' <summary>
    ''' Like FNilai, any value set here is replaced by the next insert's computation.
    ''' </summary>
    Public Property FNilaiSaldo() As Decimal

        Get
            Return nilaisaldo_cl
        End Get
        Set(ByVal value As Decimal)
            nilaisaldo_cl = value
        End Set
    End Property


End Class

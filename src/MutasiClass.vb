' Records a stock transfer between locations: a header row in mutasi, a detail row per item in
' mutasi_detail, stock-card entries through a StokClass instance, and matching changes to the
' per-location stok columns of masterbrg. Callers fill the properties first, call InsertMutasi
' once for the header and then InsertDetailMutasil for each item, changing the item properties
' between calls. RubahStatus flags pending sync_mutasi rows as applied.
Imports MySql.Data.MySqlClient

Public Class MutasiClass
    Inherits Mysql_class

    Dim kartustok As New StokClass
    Dim s_value As String
    Dim s_lokasi As String
    Dim qty_cl As Integer
    Dim satuan_cl As String
    Dim namabrg_cl As String
    Dim kodebrg_cl As String
    Dim userid_cl As String
    Dim tgl_cl As Date
    Dim kunci_cl As String
    Sub New()
        OpenKoneksi()
    End Sub
    ''' <summary>
    ''' Fkunci, Ftgl and Fuserid must be set first; the same kunci links this header to the detail
    ''' rows and stock-card entries that InsertDetailMutasil writes.
    ''' </summary>
    Public Sub InsertMutasi()
        Dim par1 As New MySqlParameter("tgl", tgl_cl)
        Dim par2 As New MySqlParameter("kunci", kunci_cl)
        Dim par3 As New MySqlParameter("operator", userid_cl)
        Dim kueri As String = "insert into mutasi set kunci=@kunci,tgl=@tgl,operator=@operator"
        MySqlHelper.ExecuteNonQuery(MySqlKoneksi, kueri, par1, par2, par3)
    End Sub
    Public Sub InsertDetailMutasil()
        ' The receiving location is the one in Company.idToko: its stock card gets the full
        ' quantity as incoming at zero cost price, and its masterbrg column is raised by the same
        ' amount.
        Dim temp As String = Company.idToko
        'update stok

        kartustok.FNoReferensi = kunci_cl
        kartustok.FKodeBrg = kodebrg_cl
        kartustok.FMasuk = qty_cl
        kartustok.FKeluar = 0
        kartustok.FHargaPokok = 0
        kartustok.InsertMasuk(temp)
        'insert detail mutasi
        Dim kueri As String
        kueri = "insert into mutasi_detail SET kunci=@kunci,kodebrg=@kodebrg,
                                                    namabrg=@namabrg,
                                                   satuan=@satuan,qty=@qty,s_lokasi=@s_lokasi,s_value=@s_value"
        MySqlHelper.ExecuteNonQuery(MySqlKoneksi, kueri,
                                    New MySqlParameter("kunci", kunci_cl),
                                    New MySqlParameter("kodebrg", kodebrg_cl),
                                    New MySqlParameter("namabrg", namabrg_cl),
                                    New MySqlParameter("satuan", satuan_cl),
                                    New MySqlParameter("qty", qty_cl),
                                    New MySqlParameter("s_lokasi", s_lokasi),
                                    New MySqlParameter("s_value", s_value))
        'update masterbrg stok toko
        Dim sql As MySqlCommand
        sql = New MySqlCommand
        ' qty_cl is an Integer, so it is written into the SQL as digits; for example location 01
        ' and quantity 5 give Update masterbrg SET `stok01`=`stok01`+5.
        sql.CommandText = String.Format("Update masterbrg SET {0}={1}+{2} where kodebrg=@kodebrg", KolomStok(temp), KolomStok(temp), qty_cl)
        sql.Parameters.AddWithValue("@kodebrg", kodebrg_cl)
        sql.Connection = MySqlKoneksi
        sql.Prepare()
        sql.ExecuteNonQuery()
        '** mengurangi lokasi
        Dim arlokasi() As String = Split(s_lokasi)
        Dim arvalue() As String = Split(s_value)
        For x As Integer = 0 To UBound(arlokasi)
            ' A comma decimal separator is turned into a dot and parsed with the invariant
            ' culture, so the result does not depend on the machine's regional settings.
            Dim qtyout As Double = Convert.ToDouble(Replace(arvalue(x), ",", "."), System.Globalization.CultureInfo.InvariantCulture)
            kartustok.FNoReferensi = kunci_cl
            kartustok.FKodeBrg = kodebrg_cl
            kartustok.FMasuk = 0
            kartustok.FKeluar = qtyout
            kartustok.FHargaPokok = 0
            kartustok.InsertKeluar(arlokasi(x))
            ' Unlike the statements above, these updates go through the
            ' GlobalFunction.varConString connection string, so each one runs on a connection of
            ' its own.
            MySqlHelper.ExecuteNonQuery(GlobalFunction.varConString, String.Format("update masterbrg set {0}={1}-@qty where kodebrg=@kodebrg", KolomStok(arlokasi(x)), KolomStok(arlokasi(x))),
                                        New MySqlParameter("qty", qtyout),
                                        New MySqlParameter("kodebrg", kodebrg_cl))
        Next
    End Sub
    ''' <summary>
    ''' Builds a quoted column name by doubling any backticks in the location and wrapping the
    ''' result in backticks, so "A`B" becomes `stokA``B` and Nothing becomes `stok`.
    ''' </summary>
    Private Shared Function KolomStok(ByVal lokasi As String) As String
        Return "`stok" & If(lokasi, String.Empty).Replace("`", "``") & "`"
    End Function
    Public Sub RubahStatus()
        ' Affects every pending sync_mutasi row, not only the current transfer's.
        MySqlHelper.ExecuteNonQuery(MySqlKoneksi, "update sync_mutasi set status='APPLY' where status='BELUM APPLY'")
    End Sub
    Public Property SValue() As String
        Get
            Return s_value
        End Get
        Set(ByVal Value As String)
            s_value = Value
        End Set
    End Property
    Public Property SLokasi() As String
        Get
            Return s_lokasi
        End Get
        Set(ByVal Value As String)
            s_lokasi = Value
        End Set
    End Property
    ''' <summary>
    ''' The value is kept in an Integer field, so fractions are rounded to a whole number on
    ''' assignment, with halves going to the even neighbour (2.5 becomes 2).
    ''' </summary>
    Public Property Fqty() As Double
        Get
            Return qty_cl
        End Get
        Set(ByVal Value As Double)
            qty_cl = Value
        End Set
    End Property
    Public Property Fsatuan() As String
        Get
            Return satuan_cl
        End Get
        Set(ByVal Value As String)
            satuan_cl = Value
        End Set
    End Property
    Public Property Fnamabrg() As String
        Get
            Return namabrg_cl
        End Get
        Set(ByVal Value As String)
            namabrg_cl = Value
        End Set
    End Property
    Public Property Fkodebrg() As String
        Get
            Return kodebrg_cl
        End Get
        Set(ByVal Value As String)
            kodebrg_cl = Value
        End Set
    End Property

    Public Property Fuserid() As String
        Get
            Return userid_cl
        End Get
        Set(ByVal Value As String)
            userid_cl = Value
        End Set
    End Property
    Public Property Ftgl() As Date
        Get
            Return tgl_cl
        End Get
        Set(ByVal Value As Date)
            tgl_cl = Value
        End Set
    End Property
    Public Property Fkunci() As String
        Get
            Return kunci_cl
        End Get
        Set(ByVal Value As String)
            kunci_cl = Value
        End Set
    End Property
End Class

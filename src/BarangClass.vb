' Loads, searches, inserts, updates and deletes rows of the masterbrg item table through MySQL,
' and holds one item's fields in private members between calls. Cari copies a found row into those
' members, the F properties and HargaP4 let callers read or change them, and UpdateBarang or
' InsBarang write them back. A save therefore sends whatever the last Cari or setter left behind.
' KodeMax must run before InsBarang, because the insert takes nobrg from KodeBrgBaru. GrabBarang
' and KGrabBarang fill the shared MBTable for grids, KodeValid and HapusBrg check or remove one
' code, and TotalRecord counts items.
Imports MySql.Data.MySqlClient
Public Class BarangClass
    Inherits Mysql_class

    Public KartuStok As New StokClass
    Public Upload As New UploadClass
    ''' <summary>
    ''' Read once when the object is built; InsBarang uses it to pick the stok column, while Cari
    ''' uses its own parameter instead.
    ''' </summary>
    Private IdToko As Integer = Company.idToko
    Private MasterBarangTable As New DataTable
    Private SQL As String
    Dim _HargaP4 As Decimal

    ''' <summary>
    ''' Only KodeValid fills this, and only when its Feedback is True; a later miss leaves the
    ''' previous hit in place.
    ''' </summary>
    Structure Found
        Dim kode As String
        Dim nama As String
    End Structure
    ''' <summary>
    ''' KodeMax fills both parts: KodeBrgNew is the padded text and KodeBrgAngka is the number that
    ''' InsBarang stores as nobrg.
    ''' </summary>
    Structure KodeBaru
        Dim KodeBrgNew As String
        Dim KodeBrgAngka As Decimal
    End Structure
    Dim KodeBrgBaru_cl As KodeBaru
    Dim CariKetemu_cl As Boolean
    Dim BarangFound As Found
    ''' <summary>
    ''' These members form the single-item buffer shared by Cari, the property setters, UpdateBarang
    ''' and InsBarang.
    ''' </summary>
    Dim kodebarang_cl As String
    Dim namabrg_cl As String
    Dim kelompok_cl As String
    Dim satuan_cl As String
    Dim kodesup_cl As String
    Dim stok As Double
    Dim minimalstok As Double
    Dim hargabeli As Integer
    Dim hargajual As Decimal
    Dim hpprata2 As Decimal
    Dim diskon1 As Decimal
    Dim diskon2 As Decimal
    Dim tglawal As String
    Dim keterangan As String
    Dim hargajual2 As Decimal
    Dim hargajual1 As Decimal


    ''' <summary>
    ''' Holds the hargajualp4 price; Cari loads it, and UpdateBarang and InsBarang save it.
    ''' </summary>
    Public Property HargaP4 As Decimal
        Get
            Return _HargaP4
        End Get
        Set(value As Decimal)
            _HargaP4 = value
        End Set
    End Property


    ''' <summary>
    ''' KodeBaru is a structure, so a caller must assign a whole new value through the setter;
    ''' changing a field on the value returned by the getter does not reach KodeBrgBaru_cl.
    ''' </summary>
    Public Property KodeBrgBaru As KodeBaru
        Get
            Return KodeBrgBaru_cl
        End Get
        Set(value As KodeBaru)
            KodeBrgBaru_cl = value
        End Set

    End Property

    ''' <summary>
    ''' Proposes the next item number as one more than the highest nobrg, in both text and numeric
    ''' form.
    ''' </summary>
    Public Sub KodeMax()
        SQL = "Select Max(nobrg)+1 from masterbrg"
        Dim MyCmd As New MySqlCommand With {
            .CommandText = SQL,
            .Connection = MySqlKoneksi}

        Dim NoTemp As String
        ' On an empty masterbrg Max(nobrg)+1 is NULL, so the first item gets number 1.
        Dim MaxNo As Object = MyCmd.ExecuteScalar
        NoTemp = If(IsDBNull(MaxNo), "1", MaxNo)
        ' Pads on the left and keeps the last seven characters; for example, a highest nobrg of 41
        ' gives NoTemp "42", then "000000042", then "0000042".
        KodeBrgBaru_cl.KodeBrgNew = Right(String.Format("0000000{0}", NoTemp), 7)
        KodeBrgBaru_cl.KodeBrgAngka = NoTemp
    End Sub


    ''' <summary>
    ''' Looks up one item by exact code and copies its columns into the buffer; read CariKetemu
    ''' afterwards to see whether a row was found.
    ''' </summary>
    Public Sub Cari(KodeBarang As String, Optional IdToko As String = "")
        If IdToko = "" Then
            IdToko = Company.idToko
        End If


        Dim FoundRow As DataRow
        Dim MyCmd As New MySqlCommand
        ' The stock column is chosen per store, so an IdToko of "2" reads stok2 and no other
        ' store's stock.
        MyCmd.CommandText = SelectSQL(String.Format("kodebrg, namabrg, kelompok, keterangan, satuan, hargabeli, hargajual,
                                        stok{0},hargajualp1, hargajualp2,hargajualp4, diskon1, diskon2", IdToko), "masterbrg", "", "", "kodebrg=@KodeBarang")
        FoundRow = MySqlHelper.ExecuteDataRow(varConString, MyCmd.CommandText, New MySqlParameter("@KodeBarang", KodeBarang))

        If Not IsNothing(FoundRow) Then

            CariKetemu_cl = True

            kodebarang_cl = FoundRow("kodebrg")
            namabrg_cl = FoundRow("namabrg")

            ' A NULL stock for that store is read as zero.
            If IsDBNull(FoundRow(String.Format("stok{0}", IdToko))) Then
                stok = 0
            Else
                stok = FoundRow(String.Format("stok{0}", IdToko))
            End If
            ' A conversion failure, such as a NULL kelompok or satuan, falls back to "_", and a
            ' failed hargabeli falls back to 0.
            Try
                kelompok_cl = FoundRow("kelompok")
            Catch ex As Exception
                kelompok_cl = "_"

            End Try

            ' If keterangan cannot be read, the value from an earlier call stays.
            Try
                keterangan = FoundRow("keterangan")
            Catch ex As Exception

            End Try

            Try
                satuan_cl = FoundRow("satuan")
            Catch ex As Exception
                satuan_cl = "_"
            End Try

            Try
                ' hargabeli is an Integer, so a fractional price in the row is rounded when it is
                ' assigned here.
                hargabeli = FoundRow("hargabeli")

            Catch ex As Exception
                hargabeli = 0
            End Try

            ' These four price columns and diskon1 have no fallback, so they must be non-NULL or
            ' Cari throws.
            hargajual = FoundRow("hargajual")
            hargajual1 = FoundRow("hargajualp1")
            hargajual2 = FoundRow("hargajualp2")
            _HargaP4 = FoundRow("hargajualp4")
            diskon1 = FoundRow("diskon1")
            Try
                diskon2 = FoundRow("diskon2")
            Catch ex As Exception
                diskon2 = 0

            End Try
        Else

            ' On a miss only the flag changes; every field keeps the item from the previous
            ' successful Cari.
            CariKetemu_cl = False
        End If
    End Sub

    Public ReadOnly Property CariKetemu As Boolean
        Get
            Return CariKetemu_cl
        End Get
    End Property


    ''' <summary>
    ''' Counts all rows in masterbrg; the Long returned by the scalar query is widened to Decimal.
    ''' </summary>
    Function TotalRecord() As Decimal
        Dim MyCmd As New MySqlCommand With {
            .CommandText = SelectSQL("Count(kodebrg)", "masterbrg", "", "", ""), .Connection = MySqlKoneksi}
        TotalRecord = MyCmd.ExecuteScalar
        MyCmd.Dispose()
    End Function


    Public Property MBTable() As DataTable
        Get
            Return MasterBarangTable
        End Get
        Set(value As DataTable)
            MasterBarangTable = value
        End Set
    End Property

    ''' <summary>
    ''' Fills MBTable with the item list for display, optionally filtered and capped at 100 rows.
    ''' </summary>
    Sub GrabBarang(Optional NamaBarang As String = "", Optional Kodebarang As String = "", Optional Kelompok As String = "", Optional Limit As Boolean = True)

        ' Only the rows are cleared, so the columns from earlier fills stay in the table; a later
        ' Fill adds any column it lacks.
        MasterBarangTable.Rows.Clear()
        Dim Query = "SELECT kodebrg , namabrg AS Nama, kelompok AS Kelompok, 
                satuan AS Satuan, stok1 AS `Stok Toko`, stok2 AS `Stok Rmh`, stok3 AS `Stok Dmgn`, 
                stok4 AS `Stok Ruko`, hargabeli AS `Harga Beli`, diskon1 AS Diskon, 
                hargajualp1 AS `Harga Jual1`,
                hargajualp2 AS `Harga Jual2`, hargajual AS `Harga Jual 3`,hargajualp4 as `Harga Jual 4`
                FROM  masterbrg"

        ' The filter is added only when a name or code is given, so a Kelompok on its own does not
        ' filter. Name matches anywhere, while code and kelompok match as prefixes: the text "ab"
        ' gives '%ab%', 'ab%' and 'ab%'.
        If NamaBarang <> "" Or Kodebarang <> "" Then
            Query = String.Format("{0} Where namabrg Like @NamaBarang or kodebrg Like @Kodebarang OR Kelompok Like @Kelompok", Query)
        End If

        If Limit Then
            Query = String.Format("{0} Limit 100", Query)
        End If

        Dim objcmd As New MySqlCommand
        objcmd.CommandText = Query
        objcmd.Connection = MySqlKoneksi
        objcmd.Parameters.AddWithValue("@NamaBarang", "%" & NamaBarang & "%")
        objcmd.Parameters.AddWithValue("@Kodebarang", Kodebarang & "%")
        objcmd.Parameters.AddWithValue("@Kelompok", Kelompok & "%")
        Dim da As New MySqlDataAdapter(objcmd)
        da.Fill(MasterBarangTable)
        objcmd.Dispose()
        da.Dispose()

    End Sub

    ''' <summary>
    ''' Fills the same MBTable with every item whose kelompok equals the given value exactly, using
    ''' a different column set that includes pricelist.
    ''' </summary>
    Sub KGrabBarang(Optional Kelompok As String = "", Optional Limit As Boolean = True)

        MasterBarangTable.Rows.Clear()
        Dim Query = "SELECT kodebrg AS `Kode Barang`, namabrg AS Nama, kelompok AS Kelompok, pricelist AS  `Price List`,
                hargabeli AS `Harga Beli`,
                hargajualp1 AS `Harga Jual1`,
                hargajualp2 AS `Harga Jual2`, hargajual AS `Harga Jual3` ,hargajualp4 `Harga Jual4` 
                FROM  masterbrg"
        Query = String.Format("{0} Where kelompok = @Kelompok", Query)

        If Limit Then
            Query = String.Format("{0}", Query)
        End If

        Dim objcmd As New MySqlCommand
        objcmd.CommandText = Query
        objcmd.Connection = MySqlKoneksi
        objcmd.Parameters.AddWithValue("@Kelompok", Kelompok)
        Dim da As New MySqlDataAdapter(objcmd)
        da.Fill(MasterBarangTable)
        objcmd.Dispose()
        da.Dispose()

    End Sub

    ''' <summary>
    ''' Refuses to delete an item that appears in any detailnota row and returns False; otherwise it
    ''' deletes the masterbrg row and returns True.
    ''' </summary>
    Function HapusBrg(KodeDel As String) As Boolean
        Dim Query As String
        Dim par As Object
        Query = "select count(*) from detailnota where kodebrg=@KodeDel"
        par = MySqlHelper.ExecuteScalar(MySqlKoneksi, Query, New MySqlParameter("@KodeDel", KodeDel))
        If par > 0 Then
            Return False
        Else
            MySqlHelper.ExecuteNonQuery(MySqlKoneksi, "DELETE From masterbrg Where kodebrg=@KodeDel", New MySqlParameter("@KodeDel", KodeDel))
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns True when the exact code exists; with Feedback on, the code and name are stored for
    ''' FBarangFound.
    ''' </summary>
    Function KodeValid(KodeBarang As String, Optional Feedback As Boolean = True) As Boolean
        Dim MyCmd As New MySqlCommand(SelectSQL("kodebrg,namabrg", "masterbrg", "", "", "kodebrg=@KodeBarang"))
        Dim FoundRow As DataRow
        FoundRow = MySqlHelper.ExecuteDataRow(varConString, MyCmd.CommandText, New MySqlParameter("@KodeBarang", KodeBarang))
        If Not IsNothing(FoundRow) Then
            If Feedback Then
                BarangFound.kode = FoundRow(0)
                BarangFound.nama = FoundRow(1)
            End If
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' KodeBarang is the key of the existing row, and the buffered kodebarang_cl becomes its new
    ''' code, so an item can be renamed. Stock, supplier, minimum stock, average cost and nobrg are
    ''' not written. The usual flow is Cari with the old code, then the setters, then this call with
    ''' the old code.
    ''' </summary>
    Sub UpdateBarang(KodeBarang As String)
        SQL = UpdateSQL("kodebrg=@kodebrg,namabrg=@namabrg, 
                        kelompok=@kelompok,satuan=@satuan,hargabeli=@hargabeli, 
                        hargajual=@hargajual,diskon1=@diskon1, 
                        diskon2=@diskon2,tglawal=@tglawal, keterangan=@keterangan, 
                        hargajualp1=@hargajualp1,hargajualp2=@hargajualp2,hargajualp4=@hargajualp4",
                        "masterbrg", "kodebrg=@KodeAsal")

        Dim MyCmd As New MySqlCommand
        MyCmd.CommandText = SQL
        MyCmd.Connection = MySqlKoneksi
        ' Nothing strings from the buffer are sent as empty strings rather than NULL.
        MyCmd.Parameters.AddWithValue("@kodebrg", If(kodebarang_cl, ""))
        MyCmd.Parameters.AddWithValue("@namabrg", If(namabrg_cl, ""))
        MyCmd.Parameters.AddWithValue("@kelompok", If(kelompok_cl, ""))
        MyCmd.Parameters.AddWithValue("@satuan", If(satuan_cl, ""))
        MyCmd.Parameters.AddWithValue("@hargabeli", hargabeli)
        MyCmd.Parameters.AddWithValue("@hargajual", hargajual)
        MyCmd.Parameters.AddWithValue("@diskon1", diskon1)
        MyCmd.Parameters.AddWithValue("@diskon2", diskon2)
        MyCmd.Parameters.AddWithValue("@tglawal", If(tglawal, ""))
        MyCmd.Parameters.AddWithValue("@keterangan", If(keterangan, ""))
        MyCmd.Parameters.AddWithValue("@hargajualp1", hargajual1)
        MyCmd.Parameters.AddWithValue("@hargajualp2", hargajual2)
        MyCmd.Parameters.AddWithValue("@hargajualp4", _HargaP4)
        MyCmd.Parameters.AddWithValue("@KodeAsal", If(KodeBarang, ""))
        MyCmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Adds the buffered item as a new row, placing the buffered stock in the stok column of this
    ''' object's store and setting stokawal to 0.
    ''' </summary>
    Sub InsBarang()
        SQL = InsertSQL(String.Format("kodebrg=@kodebrg,namabrg=@namabrg, 
                        kelompok=@kelompok,satuan=@satuan,kodesup=@kodesup, 
                        stok{0}=@stok,minimalstok=@minimalstok,hargabeli=@hargabeli, 
                        hargajual=@hargajual,hpprata2=@hpprata2,diskon1=@diskon1, 
                        diskon2=@diskon2,tglawal=@tglawal,stokawal='0', keterangan=@keterangan, 
                        hargajualp1=@hargajualp1,hargajualp2=@hargajualp2,hargajualp4=@hargajualp4,nobrg=@nobrg", IdToko), "masterbrg")
        Dim MyCmd As New MySqlCommand
        MyCmd.CommandText = SQL
        MyCmd.Connection = MySqlKoneksi
        MyCmd.Parameters.AddWithValue("@kodebrg", If(kodebarang_cl, ""))
        MyCmd.Parameters.AddWithValue("@namabrg", If(namabrg_cl, ""))
        MyCmd.Parameters.AddWithValue("@kelompok", If(kelompok_cl, ""))
        MyCmd.Parameters.AddWithValue("@satuan", If(satuan_cl, ""))
        MyCmd.Parameters.AddWithValue("@kodesup", If(kodesup_cl, ""))
        MyCmd.Parameters.AddWithValue("@stok", stok)
        MyCmd.Parameters.AddWithValue("@minimalstok", minimalstok)
        MyCmd.Parameters.AddWithValue("@hargabeli", hargabeli)
        MyCmd.Parameters.AddWithValue("@hargajual", hargajual)
        MyCmd.Parameters.AddWithValue("@hpprata2", hpprata2)
        MyCmd.Parameters.AddWithValue("@diskon1", diskon1)
        MyCmd.Parameters.AddWithValue("@diskon2", diskon2)
        MyCmd.Parameters.AddWithValue("@tglawal", If(tglawal, ""))
        MyCmd.Parameters.AddWithValue("@keterangan", If(keterangan, ""))
        MyCmd.Parameters.AddWithValue("@hargajualp1", hargajual1)
        MyCmd.Parameters.AddWithValue("@hargajualp2", hargajual2)
        MyCmd.Parameters.AddWithValue("@hargajualp4", _HargaP4)
        ' This value comes from KodeMax, or from a KodeBrgBaru assignment, made before the insert.
        MyCmd.Parameters.AddWithValue("@nobrg", KodeBrgBaru.KodeBrgAngka)
        MyCmd.ExecuteNonQuery()
        MyCmd.Dispose()
    End Sub

    Public ReadOnly Property FBarangFound As Found
        Get
            Return BarangFound
        End Get
    End Property
    Public Property FKodeBarang As String
        Get
            Return kodebarang_cl
        End Get
        Set(ByVal value As String)
            kodebarang_cl = value
        End Set
    End Property


    Public Property FNamaBarang As String
        Get
            Return namabrg_cl
        End Get
        Set(ByVal Value As String)
            namabrg_cl = Value
        End Set
    End Property

    Public Property FKelompok As String
        Get
            Return kelompok_cl
        End Get
        Set(ByVal value As String)
            kelompok_cl = value
        End Set
    End Property

    Public Property FSatuan As String
        Get
            Return satuan_cl
        End Get
        Set(ByVal value As String)
            satuan_cl = value
        End Set
    End Property

    Public Property FKodeSup As String
        Get
            Return kodesup_cl
        End Get
        Set(ByVal value As String)
            kodesup_cl = value
        End Set
    End Property

    ''' <summary>
    ''' The stock for the store that was used in the last Cari, or the value set before InsBarang.
    ''' </summary>
    Public Property FStok As Double
        Get
            Return stok
        End Get
        Set(ByVal value As Double)
            stok = value
        End Set
    End Property


    Public Property FMinimalStok As Double
        Get
            Return minimalstok
        End Get
        Set(ByVal value As Double)
            minimalstok = value
        End Set
    End Property

    Public Property FHargaBeli As Integer
        Get
            Return hargabeli
        End Get
        Set(ByVal value As Integer)
            hargabeli = value
        End Set
    End Property

    Public Property FHargaJual As Decimal
        Get
            Return hargajual
        End Get
        Set(ByVal value As Decimal)
            hargajual = value
        End Set
    End Property

    Public Property FHppRata2 As Decimal
        Get
            Return hpprata2
        End Get
        Set(ByVal value As Decimal)
            hpprata2 = value
        End Set
    End Property

    Public Property FDiskon1 As Decimal
        Get
            Return diskon1
        End Get
        Set(ByVal value As Decimal)
            diskon1 = value
        End Set
    End Property

    Public Property FDiskon2 As Decimal
        Get
            Return diskon2
        End Get
        Set(ByVal value As Decimal)
            diskon2 = value
        End Set
    End Property

    Public Property FTglAwal As String
        Get
            Return tglawal
        End Get
        Set(ByVal value As String)
            tglawal = value
        End Set
    End Property

    Public Property Fketerangan As String
        Get
            Return keterangan
        End Get
        Set(ByVal value As String)
            keterangan = value
        End Set
    End Property

    Public Property FHargajual2 As Decimal
        Get
            Return hargajual2
        End Get
        Set(ByVal value As Decimal)
            hargajual2 = value
        End Set
    End Property

    Public Property FHargajual1 As Decimal
        Get
            Return hargajual1
        End Get
        Set(ByVal value As Decimal)
            hargajual1 = value
        End Set
    End Property




End Class

' Records stock transactions in a MySQL database. Callers fill fields through the F- and DF-
' properties, write a nota row with NewBeli, NewTrans, NewMutasi or RepackIns, then add each line
' with InsertBeli, InsertItem, InsertItemMutasi, InsertItemMutasiGudang or Repackdetail. The line
' methods write detailnota, append a row with the running balance to a kartustok table named after
' a location, and change the matching stok column of masterbrg. KunciTransaksi derives the next
' key for a transaction code, and the nota-writing methods call it when FKunciTran already exists.
' TempNewTrans and TempInsertItem write similar rows to nota_temp and detailnota_temp, and
' EksporMutasi writes one mutasi to an XML file.
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms
Imports System.IO
''' <summary>
''' Builds on Mysql_class for MySqlKoneksi, varConString and SelectSQL. The non-transactional
''' methods run their commands on MySqlKoneksi without opening it, so it must already be open.
''' InsertBeli, InsertItem and InsertItemMutasi open their own connection from varConString and run
''' inside a transaction on it.
''' </summary>
Public Class JualClass
    Inherits Mysql_class
    ''' <summary>
    ''' Repackdetail and InsertItemMutasiGudang write stock-card rows through this object by setting
    ''' its F-properties and calling InsertMasuk or InsertKeluar. The other line methods write
    ''' kartustok tables with their own SQL.
    ''' </summary>
    Protected Friend kartustok As New StokClass
    ''' <summary>
    ''' EksporMutasi reads its target folder from this object after calling MutasiFolder.
    ''' </summary>
    Protected Friend Upload As New UploadClass
    Private PrinterGrosir As String
    ''' <summary>
    ''' This location code is inserted unquoted into table and column names such as kartustok{0} and
    ''' stok{0}, and into the export file name. It must be set through Lokasi before any stock or
    ''' export method runs.
    ''' </summary>
    Private Lokasi_cl As String
    Private PrinterEcer As String
    ''' <summary>
    ''' InsertItemMutasi reads this as a space-separated list of location codes, paired by position
    ''' with _s_value. InsertItemMutasiGudang instead converts it to a single integer location.
    ''' </summary>
    Private _s_lokasi As String = ""
    ''' <summary>
    ''' These are the space-separated quantities matching _s_lokasi by position. For example, "5 0"
    ''' with locations "1 3" moves 5 units out of location 1 only.
    ''' </summary>
    Private _s_value As String = ""
    ''' <summary>
    ''' Write-only entry point for Lokasi_cl, which chooses the kartustok table and stok column used
    ''' by most stock methods.
    ''' </summary>
    Public WriteOnly Property Lokasi As String
        Set(value As String)
            Lokasi_cl = value
        End Set
    End Property

    Public Property FPrinterGrosir As String
        Get
            Return PrinterGrosir
        End Get
        Set(value As String)
            PrinterGrosir = value
        End Set
    End Property

    Public Property FPrinterEcer As String
        Get
            Return PrinterEcer
        End Get
        Set(value As String)
            PrinterEcer = value
        End Set
    End Property

    Property S_Lokasi As String
        Get
            Return _s_lokasi
        End Get
        Set(value As String)
            _s_lokasi = value
        End Set
    End Property
    Property s_value As String
        Get
            Return _s_value
        End Get
        Set(value As String)
            _s_value = value
        End Set
    End Property

    ''' <summary>
    ''' Reads both printer names from application settings. The constructor calls this, so the
    ''' FPrinter properties only override the values after construction.
    ''' </summary>
    Private Sub Getprinter()
        PrinterGrosir = My.Settings.printerbesar
        PrinterEcer = My.Settings.printerkecil
    End Sub

    Sub New()
        Getprinter()
    End Sub
    ''' <summary>
    ''' Returns the next key for a transaction code in the form code.sequence.idToko. It reads the
    ''' kunci of the nota row with the highest koljumlah for that code, or starts at
    ''' code.10000.idToko when there is none. Otherwise it takes the middle part and adds one: for
    ''' "2.10000.7", Mid from position 3 for Length-4 characters gives "10000", so the key becomes
    ''' "2.10001.7". That slice matches a one-character code and a one-character idToko.
    ''' </summary>
    Function KunciTransaksi(ByVal JenisKunci As Integer) As String
        Dim SqlString As String
        Dim KunciBaru As String = ""
        SqlString = String.Format("Select kunci from nota where kodetransaksi={0} And 
                koljumlah In(Select max(koljumlah) from nota where kodetransaksi={1})", JenisKunci, JenisKunci)
        Dim Cmd As MySqlCommand = New MySqlCommand(SqlString, MySqlKoneksi)
        Dim intvalue As Integer

        ' When no row matches, ExecuteScalar returns Nothing; a NULL kunci returns DBNull. Either
        ' case takes the starting-key branch.
        If IsDBNull(Cmd.ExecuteScalar) Or (IsNothing(Cmd.ExecuteScalar)) Then
            NoKunci = String.Format("{0}.10000.{1}", JenisKunci, Company.idToko)
        Else
            NoKunci = Cmd.ExecuteScalar
            Dim kodeJenis As Integer = JenisKunci
            Dim urutan As String = Mid(NoKunci, 3, NoKunci.Length - 4)
            ' With a numeric string, + performs numeric addition and the result is stored back as
            ' text, so "10000" becomes "10001".
            urutan = urutan + 1
            KunciBaru = String.Format("{0}.{1}.{2}", kodeJenis, urutan, Company.idToko)
            NoKunci = KunciBaru
        End If
        ' If the derived key already exists in nota, one further increment is applied and no more
        ' keys are tried. NoKunci keeps the key from before this step, so FNoKunci and the
        ' returned value can differ by one.
        intvalue = MySqlHelper.ExecuteScalar(MySqlKoneksi, "select count(*) from nota where kunci=@kunci", New MySqlParameter("@kunci", NoKunci))
        If intvalue > 0 Then
            Dim kodeJenis As Integer = JenisKunci
            Dim urutan As String = Mid(NoKunci, 3, NoKunci.Length - 4)
            urutan = urutan + 1
            KunciBaru = String.Format("{0}.{1}.{2}", kodeJenis, urutan, Company.idToko)
        Else
            KunciBaru = NoKunci
        End If

        ' Refreshes CustomerData as a side effect, so FCustomerData reflects nota after each key
        ' request.
        Call LoadCustomer()
        Return KunciBaru
    End Function

    ''' <summary>
    ''' The getter returns a fresh local, so reading always yields 0. The setter stores into
    ''' kenapareturC, which InsertItem and InsertItemMutasiGudang test.
    ''' </summary>
    Property kenapaRetur As Integer
        Get
            Dim nono As Integer
            Return nono
        End Get
        Set(value As Integer)
            kenapareturC = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes NoKunci as last set by KunciTransaksi, or a value assigned here directly.
    ''' </summary>
    Property FNoKunci As String
        Get
            Return NoKunci
        End Get
        Set(value As String)
            NoKunci = value
        End Set
    End Property
    ''' <summary>
    ''' A nonzero value stops InsertItem and InsertItemMutasiGudang from changing masterbrg stock
    ''' when DFQty is negative.
    ''' </summary>
    Dim kenapareturC As Integer
    Dim NoKunci As String
    ''' <summary>
    ''' The tick-based key written by TempNewTrans and reused by TempInsertItem. Temp lines
    ''' therefore attach to the most recent TempNewTrans on this instance.
    ''' </summary>
    Dim lasTKUnci As String

    ''' <summary>
    ''' Assigning Nothing to these value-type fields leaves them at zero.
    ''' </summary>
    Dim Potongan As Decimal = Nothing
    Dim diskon1 As Integer = Nothing
    Dim diskon As Integer = Nothing
    Dim hargabeli As Decimal
    Dim jumlah As Decimal = Nothing
    Dim harga As Integer = Nothing
    Dim NoUrut As String
    Dim qty As Double
    Dim Kodebrg As String

    Dim TotalNota As Decimal = Nothing
    Dim BayarNota As Decimal = Nothing
    Dim TagihanNota As Decimal = Nothing
    Dim BiayaKirim As Decimal = Nothing
    Dim Biayakartu As Decimal = Nothing
    Dim NoKartu As String = ""
    Dim BayarKartu As Decimal = Nothing
    Dim NoPeriode As String
    Dim UserId As String
    Dim Keterangan As String
    Dim Customer As String
    Dim TglTran As String
    ''' <summary>
    ''' Key of the current nota. NewBeli, NewMutasi and NewTrans may replace it with a fresh key,
    ''' and every line method writes under it. Call the nota method first, then read FKunciTran if
    ''' the key is needed.
    ''' </summary>
    Dim KunciTran As String
    Dim CustomerData As New DataTable()
    Dim SupData As New DataTable()
    ''' <summary>
    ''' Written as kodetransaksi by the temp methods, NewMutasi and the detail inserts of
    ''' InsertBeli, InsertItem and both mutasi methods.
    ''' </summary>
    Dim Mode As ModeTransaksi
    ''' <summary>
    ''' Fills SupData with the distinct kodesup values of nota in ascending order. Rows are cleared
    ''' first because Fill adds to the existing rows.
    ''' </summary>
    Public Sub LoadSup()
        'Supplier Load
        SupData.Rows.Clear()
        Dim Cmd As New MySqlCommand

        Cmd.CommandText = SelectSQL("kodesup", "nota", "Group By kodesup", " Order By kodesup ASC", "")
        Cmd.Connection = MySqlKoneksi
        Dim da As New MySqlDataAdapter(Cmd)
        da.Fill(SupData)
        Cmd.Dispose()
    End Sub
    ''' <summary>
    ''' Same pattern as LoadSup for the distinct customer values. KunciTransaksi calls it on every
    ''' key request.
    ''' </summary>
    Private Sub LoadCustomer()
        'Customer Load
        CustomerData.Rows.Clear()
        Dim Cmd As New MySqlCommand

        Cmd.CommandText = SelectSQL("customer", "nota", "Group By customer", " Order By customer ASC", "")
        Cmd.Connection = MySqlKoneksi
        Dim da As New MySqlDataAdapter(Cmd)
        da.Fill(CustomerData)
        Cmd.Dispose()
    End Sub
    ''' <summary>
    ''' Builds a daily pending key "PND." + yyMMdd + a three-digit counter from the highest kunci in
    ''' nota_temp. The counter restarts at 001 when that key is missing or belongs to another day.
    ''' </summary>
    Private Function PendKunci() As String
        Dim SqlString As String
        Dim Str As String
        Dim Str2 As String
        Dim xHasil As Object
        Dim xKunci As String = ""
        Str = "PND." & Now.ToString("yyMMdd")
        SqlString = "Select max(kunci) from nota_temp"
        xHasil = MySqlHelper.ExecuteScalar(varConString, SqlString)

        If IsDBNull(xHasil) Or (IsNothing(xHasil)) Then
            xKunci = Str & "001"
        Else
            ' "PND." plus six date digits is exactly 10 characters, so this compares the stored
            ' key's date part with today's.
            Str2 = Left(xHasil, 10)
            If (Str = Str2) Then
                ' If the highest key ends in 007 for today, Val gives 7, 7+1 becomes "008" after
                ' padding and taking the right three characters. A counter of 999 would yield
                ' "000".
                xKunci = "PND." & Now.ToString("yyMMdd") & Right("00" & Val(Right(xHasil, 3)) + 1, 3)
            Else
                xKunci = Str & "001"
            End If

        End If

        Return xKunci
    End Function
    ''' <summary>
    ''' Writes a nota_temp row from the current fields under a new tick-based key, with status 0 and
    ''' kodetransaksi from Mode. It must run before TempInsertItem, which reuses that key.
    ''' </summary>
    Public Sub TempNewTrans()

        Dim Cmd As New MySqlCommand
        Cmd.CommandText = "INSERT INTO nota_temp " & _
                " SET kunci=@kunci,Customer=@customer, Keterangan=@keterangan" & vbCrLf & _
            "        , UserId=@userid, status=0,kodetransaksi=@kodetransaksi,NoPeriode=@noperiode," & vbCrLf & _
            "        total=@total,tagihan=@tagihan,biayakirim=@biayakirim," & vbCrLf & _
            "        potongan=@potongan"
        Cmd.Connection = MySqlKoneksi

        ' The current tick count, converted to text, becomes the key. It is kept in lasTKUnci for
        ' the following TempInsertItem calls.
        lasTKUnci = Now.Ticks
        Cmd.Parameters.AddWithValue("kunci", lasTKUnci)
        Cmd.Parameters.AddWithValue("@tgl", TglTran)
        Cmd.Parameters.AddWithValue("@customer", Customer)
        Cmd.Parameters.AddWithValue("@keterangan", Keterangan)
        Cmd.Parameters.AddWithValue("@userid", UserId)
        Cmd.Parameters.AddWithValue("@kodetransaksi", Mode)
        Cmd.Parameters.AddWithValue("@noperiode", NoPeriode)
        Cmd.Parameters.AddWithValue("@total", TotalNota)
        Cmd.Parameters.AddWithValue("@tagihan", TagihanNota)
        Cmd.Parameters.AddWithValue("@biayakirim", BiayaKirim)
        Cmd.Parameters.AddWithValue("@potongan", Potongan)
        Cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Writes one detailnota_temp line from the DF- fields under lasTKUnci. No stock card or
    ''' masterbrg change is made for temp lines.
    ''' </summary>
    Public Sub TempInsertItem()
        Dim Cmd As New MySqlCommand

        Cmd.CommandText = "Insert Into detailnota_temp SET kunci=@kunci,kodebrg=@kodebrg,qty=@qty," & vbCrLf & _
                "                        kodetransaksi=@kodetransaksi,nourut=@nourut,harga=@harga," & vbCrLf & _
                "                        jumlah=@jumlah,hargabeli=@hargabeli,diskon=@diskon,diskon1=@diskon1"
        Cmd.Connection = MySqlKoneksi

        Cmd.Parameters.AddWithValue("@kunci", lasTKUnci)
        Cmd.Parameters.AddWithValue("@kodebrg", Kodebrg)
        Cmd.Parameters.AddWithValue("@qty", qty)
        Cmd.Parameters.AddWithValue("@kodetransaksi", Mode)
        Cmd.Parameters.AddWithValue("@nourut", NoUrut)
        Cmd.Parameters.AddWithValue("@harga", harga)
        Cmd.Parameters.AddWithValue("@jumlah", jumlah)
        Cmd.Parameters.AddWithValue("@hargabeli", hargabeli)
        Cmd.Parameters.AddWithValue("@diskon", diskon)
        Cmd.Parameters.AddWithValue("@diskon1", diskon1)
        Cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Writes a nota row for code jenistran with total, potongan and Lokasi from the fields;
    ''' payment, card and shipping columns start at zero. koljumlah is one above the highest for
    ''' that code. If FKunciTran is already taken, a new key is derived first and FKunciTran is
    ''' replaced.
    ''' </summary>
    Public Sub NewBeli(ByVal jenistran As Integer)
        Dim strsql As String
        Dim koljumlah As Decimal
        koljumlah = Nothing
        ' max(koljumlah)+1 is NULL when the code has no rows, leaving koljumlah at 0. A highest
        ' value of 41 gives 42.
        strsql = String.Format("select max(koljumlah)+1 from nota where kodetransaksi={0}", jenistran)
        Dim maxkol As Object = MySqlHelper.ExecuteScalar(MySqlKoneksi, strsql)
        If Not IsDBNull(maxkol) Then koljumlah = maxkol
        Dim Cmd As New MySqlCommand
        Cmd.CommandText = "INSERT INTO nota SET kunci=@kunci,Customer=@customer, 
        Keterangan=@keterangan,UserId=@userid, status=0,kodetransaksi=@kodetransaksi,NoPeriode=@noperiode,
        total=@total,bayar=@bayar,tagihan=@tagihan,biayakirim=@biayakirim,
        biayakartu=@biayakartu,bayarkartu=@bayarkartu,nokartu=@nokartu,
        potongan=@potongan,lokasi=@lokasi,
        koljumlah=@koljumlah;"
        Cmd.Connection = MySqlKoneksi
        Dim intval As Integer
        ' This existence check opens its own connection from varConString, separate from
        ' MySqlKoneksi.
        intval = MySqlHelper.ExecuteScalar(varConString, "select count(*) from nota where kunci=@kunci", New MySqlParameter("@kunci", KunciTran))
        If intval > 0 Then
            ' The replacement key is derived for code 2 whatever jenistran is. koljumlah is then
            ' re-read, with IFNULL giving 0 for an empty code.
            KunciTran = KunciTransaksi(2)
            strsql = String.Format("select ifnull(max(koljumlah)+1,0) from nota where kodetransaksi={0}", jenistran)
            koljumlah = MySqlHelper.ExecuteScalar(MySqlKoneksi, strsql)
        End If

        Cmd.Parameters.AddWithValue("@kunci", KunciTran)
        Cmd.Parameters.AddWithValue("@tgl", TglTran)
        Cmd.Parameters.AddWithValue("@customer", Customer)
        Cmd.Parameters.AddWithValue("@keterangan", Keterangan)
        Cmd.Parameters.AddWithValue("@userid", UserId)
        Cmd.Parameters.AddWithValue("@kodetransaksi", jenistran)
        Cmd.Parameters.AddWithValue("@noperiode", NoPeriode)
        Cmd.Parameters.AddWithValue("@total", TotalNota)
        Cmd.Parameters.AddWithValue("@bayar", 0)
        Cmd.Parameters.AddWithValue("@tagihan", 0)
        Cmd.Parameters.AddWithValue("@biayakirim", 0)
        Cmd.Parameters.AddWithValue("@biayakartu", 0)
        Cmd.Parameters.AddWithValue("@bayarkartu", 0)
        Cmd.Parameters.AddWithValue("@nokartu", "")
        Cmd.Parameters.AddWithValue("@potongan", Potongan)
        Cmd.Parameters.AddWithValue("@lokasi", Lokasi_cl)
        Cmd.Parameters.AddWithValue("@koljumlah", koljumlah)
        Cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Writes a nota row with kodetransaksi 5 under FKunciTran, all money columns 0, and koljumlah
    ''' one above the highest for code 5. Unlike NewBeli, it does not check whether the key exists.
    ''' </summary>
    Public Sub RepackIns()
        Dim koljumlah As Decimal
        Dim strsql As String
        koljumlah = Nothing
        strsql = "select max(koljumlah)+1 from nota where kodetransaksi=5"
        Dim maxkol As Object = MySqlHelper.ExecuteScalar(MySqlKoneksi, strsql)
        If Not IsDBNull(maxkol) Then koljumlah = maxkol
        Dim Cmd As New MySqlCommand
        Cmd.CommandText = "INSERT INTO nota SET kunci=@kunci,Customer=@customer, 
        Keterangan=@keterangan,UserId=@userid, status=0,kodetransaksi=@kodetransaksi,NoPeriode=@noperiode,
        total=@total,bayar=@bayar,tagihan=@tagihan,biayakirim=@biayakirim,
        biayakartu=@biayakartu,bayarkartu=@bayarkartu,nokartu=@nokartu,
        potongan=@potongan,lokasi=@lokasi,
        koljumlah=@koljumlah;"
        Cmd.Connection = MySqlKoneksi
        Cmd.Parameters.AddWithValue("@kunci", KunciTran)
        Cmd.Parameters.AddWithValue("@tgl", TglTran)
        Cmd.Parameters.AddWithValue("@customer", Customer)
        Cmd.Parameters.AddWithValue("@keterangan", Keterangan)
        Cmd.Parameters.AddWithValue("@userid", UserId)
        Cmd.Parameters.AddWithValue("@kodetransaksi", 5)
        Cmd.Parameters.AddWithValue("@noperiode", NoPeriode)
        Cmd.Parameters.AddWithValue("@total", 0)
        Cmd.Parameters.AddWithValue("@bayar", 0)
        Cmd.Parameters.AddWithValue("@tagihan", 0)
        Cmd.Parameters.AddWithValue("@biayakirim", 0)
        Cmd.Parameters.AddWithValue("@biayakartu", 0)
        Cmd.Parameters.AddWithValue("@bayarkartu", 0)
        Cmd.Parameters.AddWithValue("@nokartu", "")
        Cmd.Parameters.AddWithValue("@potongan", 0)
        Cmd.Parameters.AddWithValue("@lokasi", Lokasi_cl)
        Cmd.Parameters.AddWithValue("@koljumlah", koljumlah)
        Cmd.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Books a repack line at Lokasi with cost 0, since hargap is never set: incoming stock, or
    ''' outgoing for a negative qty (the item taken out). The three statements run without a
    ''' transaction.
    ''' </summary>
    Public Sub Repackdetail()
        Dim hargap As Decimal
        Dim Cmd As New MySqlCommand
        Cmd.CommandText = "Insert Into detailnota SET kunci=@kunci,kodebrg=@kodebrg,qty=@qty," & vbCrLf & _
                "                        kodetransaksi=@kodetransaksi,nourut=@nourut,harga=@harga," & vbCrLf & _
                "                        jumlah=@jumlah,hargabeli=@hargabeli,diskon=@diskon,diskon1=@diskon1"
        Dim param() As MySqlParameter = _
          {New MySqlParameter("@kunci", KunciTran) _
          , New MySqlParameter("@kodebrg", Kodebrg) _
          , New MySqlParameter("@qty", qty) _
          , New MySqlParameter("@kodetransaksi", 5) _
          , New MySqlParameter("@nourut", NoUrut) _
          , New MySqlParameter("@harga", 0) _
          , New MySqlParameter("@jumlah", 0) _
          , New MySqlParameter("@hargabeli", 0) _
          , New MySqlParameter("@diskon", 0) _
          , New MySqlParameter("@diskon1", 0) _
          }

        MySqlHelper.ExecuteNonQuery(MySqlKoneksi, Cmd.CommandText, param)
        kartustok.FNoReferensi = KunciTran
        kartustok.FKodeBrg = Kodebrg
        kartustok.FHargaPokok = hargap

        ' A negative qty is booked as outgoing with a positive amount; for example, qty -4 gives
        ' FKeluar 4.
        If qty < 0 Then
            kartustok.FMasuk = 0
            kartustok.FKeluar = -qty
            kartustok.InsertKeluar(Lokasi_cl)
        Else
            kartustok.FMasuk = qty
            kartustok.InsertMasuk(Lokasi_cl)
        End If

        Dim strupdatebrg As String
        ' Produces stok{Lokasi}=stok{Lokasi}+(qty), so the master stock moves in the same
        ' direction as the card: qty -4 lowers it by 4, and qty 6 raises it by 6.
        strupdatebrg = String.Format("Update masterbrg SET stok{0}=stok{1}+(@qty) where kodebrg=@kodebrg", Lokasi_cl, Lokasi_cl)
        Dim param1() As MySqlParameter = _
          {New MySqlParameter("qty", qty) _
          , New MySqlParameter("@kodebrg", Kodebrg)}
        MySqlHelper.ExecuteNonQuery(MySqlKoneksi, strupdatebrg, param1)

    End Sub
    ''' <summary>
    ''' Books one purchase-style line inside a transaction on its own connection. It writes
    ''' detailnota, appends a kartustok{Lokasi} row with the new balance, then sets masterbrg stock
    ''' to that balance. jenis 3 books stock out; any other value books stock in. With the default
    ''' 2, hargabeli in masterbrg is also updated.
    ''' </summary>
    Public Sub InsertBeli(Optional ByVal jenis As Integer = 2)
        Dim hargap As Decimal
        hargap = Nothing
        Using Conn As New MySqlConnection(varConString)
            Conn.Open()

            Dim MysqlT As MySqlTransaction
            ' Rollback in the catch blocks applies to everything written on Conn since this point.
            ' Leaving the Using block without Commit also discards the work.
            MysqlT = Conn.BeginTransaction()

            Try
                Dim Cmd As New MySqlCommand
                Cmd.CommandText = "Insert Into detailnota SET kunci=@kunci,kodebrg=@kodebrg,qty=@qty," & vbCrLf & _
                        "                        kodetransaksi=@kodetransaksi,nourut=@nourut,harga=@harga," & vbCrLf & _
                        "                        jumlah=@jumlah,hargabeli=@hargabeli,diskon=@diskon,diskon1=@diskon1"
                Try
                    hargap = hargabeli

                Catch ex As Exception

                    hargap = Nothing

                End Try

                Dim param() As MySqlParameter = _
                  {New MySqlParameter("@kunci", KunciTran) _
                  , New MySqlParameter("@qty", qty) _
                  , New MySqlParameter("@kodetransaksi", Mode) _
                  , New MySqlParameter("@nourut", NoUrut) _
                  , New MySqlParameter("@harga", 0) _
                  , New MySqlParameter("@jumlah", jumlah) _
                  , New MySqlParameter("@hargabeli", hargabeli) _
                  , New MySqlParameter("@diskon", diskon) _
                  , New MySqlParameter("@diskon1", 0) _
                  , New MySqlParameter("@kodebrg", Kodebrg) _
                  }

                ' Only the line's jumlah, hargabeli and diskon come from the fields; harga and
                ' diskon1 are written as 0.
                MySqlHelper.ExecuteNonQuery(Conn, Cmd.CommandText, param)
            Catch ex As Exception
                MsgBox(ex.Message)
                MysqlT.Rollback()
                Conn.Close()
                Exit Sub

            End Try
            Dim Saldolama As Double
            ' Takes the balance of the latest card row by tgl. With no row the result is Nothing,
            ' which converts to 0, so the first row starts from zero.
            Saldolama = MySqlHelper.ExecuteScalar(Conn, String.Format("select saldo from kartustok{0} Where kodebrg=@kodebrg 
                        order by tgl Desc Limit 1  ", Lokasi_cl), New MySqlParameter("@kodebrg", Kodebrg))
            'Kartu Stok
            Dim Strsql As String
            Strsql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,
                   kodebrg=@kodebrg,masuk=@masuk,keluar=@keluar,
                   saldo=@saldobaru,hargapokok=@hargapokok,nilai=@nilai,
                   hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", Lokasi_cl)
            Dim cmdkika As New MySqlCommand


            cmdkika.Connection = Conn
            cmdkika.CommandText = Strsql
            Dim stokmasuk As Double
            stokmasuk = 0
            Dim stokkeluar As Double
            stokkeluar = 0
            Dim saldobaru As Double
            ' With Saldolama 10 and qty 4, jenis 3 gives masuk 0, keluar 4, saldo 6; any other
            ' jenis gives masuk 4, keluar 0, saldo 14.
            If jenis = 3 Then
                stokmasuk = 0
                stokkeluar = qty
                saldobaru = Saldolama - qty
            Else
                stokmasuk = qty
                stokkeluar = 0
                saldobaru = Saldolama + qty
            End If
            cmdkika.Parameters.AddWithValue("@noreferensi", KunciTran)
            cmdkika.Parameters.AddWithValue("@kodebrg", Kodebrg)
            cmdkika.Parameters.AddWithValue("@masuk", stokmasuk)
            cmdkika.Parameters.AddWithValue("@keluar", stokkeluar)
            cmdkika.Parameters.AddWithValue("@saldobaru", saldobaru)
            cmdkika.Parameters.AddWithValue("@hargapokok", 0)
            cmdkika.Parameters.AddWithValue("@nilai", 0)
            cmdkika.Parameters.AddWithValue("@hargapokoksaldo", 0)
            cmdkika.Parameters.AddWithValue("@nilaisaldo", 0)
            Try
                cmdkika.ExecuteNonQuery()

            Catch ex As Exception
                MessageBox.Show("Error Kartu Stok ")
                MysqlT.Rollback()
                Conn.Close()
                Exit Sub
            End Try

            Dim qeli As String
            If IsDBNull(hargabeli) Then
                hargabeli = 0
            End If
            ' The master stock is overwritten with the card balance rather than incremented, so it
            ' follows kartustok{Lokasi} even if the two had drifted. This update is not inside a
            ' Try.
            If jenis = 2 Then
                qeli = String.Format("Update masterbrg SET stok{0}=@qty,
                                            hargabeli =@hargabeli where kodebrg=@kodebrg", Lokasi_cl)
                Dim param1() As MySqlParameter = _
                  {New MySqlParameter("qty", saldobaru) _
                  , New MySqlParameter("hargabeli", hargabeli) _
                  , New MySqlParameter("@kodebrg", Kodebrg) _
                  }
                MySqlHelper.ExecuteNonQuery(Conn, qeli, param1)
            Else
                qeli = String.Format("Update masterbrg SET stok{0}=@qty
                                             where kodebrg=@kodebrg", Lokasi_cl)
                Dim param1 As New MySqlParameter("qty", saldobaru)
                MySqlHelper.ExecuteNonQuery(Conn, qeli, param1, New MySqlParameter("@kodebrg", Kodebrg))
            End If
            ' Nothing reaches the database for other connections until this commit.
            Try
                MysqlT.Commit()
            Catch ex As Exception
                MessageBox.Show("Error Update Masterbrg")
                MysqlT.Rollback()
                Conn.Close()
                Exit Sub
            End Try

            Conn.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Writes a nota row with only key, customer, keterangan, user, status 0 and kodetransaksi. If
    ''' FKunciTran already exists it is replaced by a code-1 key. Errors are shown in a message box
    ''' and not rethrown.
    ''' </summary>
    Sub NewMutasi(Optional ByVal kodetransaksi As Integer = 1)
        Try
            Dim strsql As String
            Dim koljumlah As Decimal
            strsql = String.Format("select ifnull(max(koljumlah)+1,0) from nota where kodetransaksi={0}", kodetransaksi)
            koljumlah = MySqlHelper.ExecuteScalar(MySqlKoneksi, strsql)
            Dim Cmd As New MySqlCommand
            Cmd.CommandText = "INSERT INTO nota " & _
                    " SET kunci=@kunci,Customer=@customer, Keterangan=@keterangan" & vbCrLf & _
                "        , UserId=@userid, status=0,kodetransaksi=@kodetransaksi;"
            Cmd.Connection = MySqlKoneksi
            Dim intval As Integer
            intval = MySqlHelper.ExecuteScalar(varConString, "select count(*) from nota where kunci=@kunci", New MySqlParameter("@kunci", KunciTran))
            If intval > 0 Then
                KunciTran = KunciTransaksi(1)
                strsql = String.Format("select ifnull(max(koljumlah)+1,0) from nota where kodetransaksi={0}", kodetransaksi)
                koljumlah = MySqlHelper.ExecuteScalar(MySqlKoneksi, strsql)
            End If
            Cmd.Parameters.AddWithValue("@kunci", KunciTran)

            Cmd.Parameters.AddWithValue("@tgl", TglTran)
            Cmd.Parameters.AddWithValue("@customer", Customer)
            Cmd.Parameters.AddWithValue("@keterangan", Keterangan)
            Cmd.Parameters.AddWithValue("@userid", UserId)

            ' The stored kodetransaksi comes from Mode, not from the argument. The argument only
            ' scopes the koljumlah lookup.
            Cmd.Parameters.AddWithValue("@kodetransaksi", Mode)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Like NewBeli but for code kodetransaksi, with tagihan from the fields, total and payments 0,
    ''' and nokartu "-". Every statement goes through its own connection from varConString. Failures
    ''' are shown in a message box and swallowed.
    ''' </summary>
    Sub NewTrans(Optional ByVal kodetransaksi As Integer = 1)
        Try
            Dim strsql As String
            Dim koljumlah As Decimal
            strsql = String.Format("select max(koljumlah)+1 from nota where kodetransaksi={0}", kodetransaksi)
            Dim dr As DataRow
            ' An aggregate query always returns one row, so dr is present. A NULL result puts "0"
            ' into strsql, which is reused to carry koljumlah as text.
            dr = MySqlHelper.ExecuteDataRow(varConString, strsql)
            If dr.IsNull(0) Then
                strsql = 0
            Else
                strsql = dr(0)
            End If
            Dim Cmd As New MySqlCommand
            Cmd.CommandText = "INSERT INTO nota " & _
                    " SET kunci=@kunci,Customer=@customer, Keterangan=@keterangan" & vbCrLf & _
                    "                    , UserId=@userid, status=0,kodetransaksi=@kodetransaksi,NoPeriode=@noperiode," & vbCrLf & _
                   "                   total=@total,bayar=@bayar,tagihan=@tagihan,biayakirim=@biayakirim," & vbCrLf & _
                "                biayakartu=@biayakartu,bayarkartu=@bayarkartu,nokartu=@nokartu,potongan=@potongan,lokasi=@lokasi,koljumlah=@koljumlah;" & vbCrLf & _
        "        "
            Cmd.Connection = MySqlKoneksi

            Dim intval As Integer
            intval = MySqlHelper.ExecuteScalar(varConString, "select count(*) from nota where kunci=@kunci", New MySqlParameter("@kunci", KunciTran))
            ' On a duplicate key, a fresh key is derived for the same code and koljumlah is
            ' re-read and stored into strsql as text.
            If intval > 0 Then
                KunciTran = KunciTransaksi(kodetransaksi)
                strsql = String.Format("select max(koljumlah)+1 from nota where kodetransaksi={0}", kodetransaksi)
                koljumlah = MySqlHelper.ExecuteScalar(MySqlKoneksi, strsql)
                strsql = CStr(koljumlah)
            End If

            Dim param() As MySqlParameter = _
     {New MySqlParameter("@kunci", KunciTran), _
       New MySqlParameter("@tgl", TglTran), _
       New MySqlParameter("@customer", Customer), _
       New MySqlParameter("@keterangan", Keterangan), _
       New MySqlParameter("@userid", UserId), _
       New MySqlParameter("@kodetransaksi", kodetransaksi),
        New MySqlParameter("@noperiode", NoPeriode),
    New MySqlParameter("@total", 0),
    New MySqlParameter("@bayar", 0),
    New MySqlParameter("@tagihan", TagihanNota),
     New MySqlParameter("@biayakirim", 0),
    New MySqlParameter("@biayakartu", 0),
    New MySqlParameter("@bayarkartu", 0),
    New MySqlParameter("@nokartu", "-"),
    New MySqlParameter("@potongan", Potongan),
     New MySqlParameter("@lokasi", Lokasi_cl),
     New MySqlParameter("@koljumlah", strsql)
    }
            MySqlHelper.ExecuteNonQuery(varConString, Cmd.CommandText, param)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Books one sale-style line in a transaction. It writes detailnota with the S_Lokasi and
    ''' s_value text, appends a kartustok{Lokasi} row with keluar=qty and saldo = master stock -
    ''' qty, then subtracts qty from masterbrg.stok{Lokasi}.
    ''' </summary>
    Public Sub InsertItem(Optional ByVal NoPend As String = "")
        Using Cn As New MySqlConnection(varConString)
            Cn.Open()
            Dim cnn As MySqlTransaction
            cnn = Cn.BeginTransaction
            Dim Cmd As New MySqlCommand
            Cmd.CommandText = "Insert Into detailnota SET kunci=@kunci,kodebrg=@kodebrg,qty=@qty," & vbCrLf & _
                        "                        kodetransaksi=@kodetransaksi,nourut=@nourut,harga=@harga," & vbCrLf & _
                        "                        jumlah=@jumlah,hargabeli=@hargabeli,diskon=@diskon,diskon1=@diskon1," & vbCrLf & _
                        "                        s_lokasi=@s_lokasi,s_value=@s_value"
            Cmd.Connection = Cn
            Cmd.Parameters.AddWithValue("@kunci", KunciTran)
            Cmd.Parameters.AddWithValue("@kodebrg", Kodebrg)
            Cmd.Parameters.AddWithValue("@qty", qty)
            Cmd.Parameters.AddWithValue("@kodetransaksi", Mode)
            Cmd.Parameters.AddWithValue("@nourut", NoUrut)
            Cmd.Parameters.AddWithValue("@harga", harga)
            Cmd.Parameters.AddWithValue("@jumlah", jumlah)
            Cmd.Parameters.AddWithValue("@hargabeli", hargabeli)
            Cmd.Parameters.AddWithValue("@diskon", diskon)
            Cmd.Parameters.AddWithValue("@diskon1", diskon1)
            Cmd.Parameters.AddWithValue("@s_lokasi", S_Lokasi)
            Cmd.Parameters.AddWithValue("@s_value", s_value)

            Try
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                cnn.Rollback()
                MessageBox.Show("Tidak Bisa Insert Detail " & ex.Message)
                Exit Sub
            End Try

            'Kartu Stok
            Dim Saldolama As Double
            ' FOR UPDATE locks the masterbrg row inside this transaction, so the balance read here
            ' is not changed by other transactions before the stock update commits.
            Saldolama = MySqlHelper.ExecuteScalar(Cn, String.Format("Select stok{0} from masterbrg where kodebrg=@kodebrg For Update", Lokasi_cl), New MySqlParameter("@kodebrg", Kodebrg))
            Dim saldobaru As Double
            ' With stock 12 and qty 5, saldo 7 is recorded. With qty -2 the card shows keluar -2
            ' and saldo 14.
            saldobaru = Saldolama - qty
            Dim Strsql As String
            Strsql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,
                   kodebrg=@kodebrg,keluar=@keluar,masuk=0,
                   saldo=@saldobaru,hargapokok=@hargapokok,nilai=@nilai,
                   hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", Lokasi_cl)
            Dim cmdkika As New MySqlCommand
            cmdkika.Connection = Cn
            cmdkika.CommandText = Strsql

            cmdkika.Parameters.AddWithValue("@noreferensi", KunciTran)
            cmdkika.Parameters.AddWithValue("@kodebrg", Kodebrg)
            cmdkika.Parameters.AddWithValue("@keluar", qty)
            cmdkika.Parameters.AddWithValue("@saldobaru", saldobaru)
            cmdkika.Parameters.AddWithValue("@hargapokok", 0)
            cmdkika.Parameters.AddWithValue("@nilai", 0)
            cmdkika.Parameters.AddWithValue("@hargapokoksaldo", 0)
            cmdkika.Parameters.AddWithValue("@nilaisaldo", 0)
            Try
                cmdkika.ExecuteNonQuery()

            Catch ex As Exception
                cnn.Rollback()
                MessageBox.Show("Tidak Bisa Insert Kartu Stok " & ex.Message)

                Exit Sub
            End Try

            Dim stokupdate As New MySqlCommand
            stokupdate.CommandText = String.Format("Update masterbrg SET stok{0}=stok{1}-@qty where kodebrg=@kodebrg", Lokasi_cl, Lokasi_cl)
            stokupdate.Connection = Cn

            ' Master stock is changed for any positive qty, and for a negative qty only when
            ' kenapareturC is 0. A zero qty, or a negative qty with kenapareturC set, leaves
            ' masterbrg untouched while the card row is still written.
            If (DFQty < 0 And kenapareturC = 0) Or (DFQty > 0) Then
                stokupdate.Parameters.AddWithValue("qty", qty)
                stokupdate.Parameters.AddWithValue("@kodebrg", Kodebrg)
                Try
                    stokupdate.ExecuteNonQuery()

                Catch ex As Exception
                    cnn.Rollback()
                    MessageBox.Show("Tidak Bisa Insert Masterbrg " & ex.Message)
                    Exit Sub
                End Try
            End If
            ' Commits detail, card and stock together. Each failure branch above rolls back
            ' instead and leaves the method.
            cnn.Commit()
            Cn.Close()
        End Using
    End Sub
    'mutasi
    Public Sub InsertItemMutasiGudang(Optional ByVal NoPend As String = "")
        ' Moves one line from Lokasi to the location in S_Lokasi on the shared connection without
        ' a transaction. The incoming card row and stock increase at the destination are written
        ' first, then the outgoing card row and decrease at Lokasi, so a failure partway leaves
        ' the earlier steps in place.
        Dim Cmd As New MySqlCommand
        Cmd.CommandText = "Insert Into detailnota SET kunci=@kunci,kodebrg=@kodebrg,qty=@qty," & vbCrLf & _
                    "                        kodetransaksi=@kodetransaksi,nourut=@nourut,harga=@harga," & vbCrLf & _
                    "                        jumlah=@jumlah,hargabeli=@hargabeli,diskon=@diskon,diskon1=@diskon1," & vbCrLf & _
                    "                        s_lokasi=@s_lokasi,s_value=@s_value"
        Cmd.Connection = MySqlKoneksi
        Cmd.Parameters.AddWithValue("@kunci", KunciTran)
        Cmd.Parameters.AddWithValue("@kodebrg", Kodebrg)
        Cmd.Parameters.AddWithValue("@qty", qty)
        Cmd.Parameters.AddWithValue("@kodetransaksi", Mode)
        Cmd.Parameters.AddWithValue("@nourut", NoUrut)
        Cmd.Parameters.AddWithValue("@harga", harga)
        Cmd.Parameters.AddWithValue("@jumlah", jumlah)
        Cmd.Parameters.AddWithValue("@hargabeli", hargabeli)
        Cmd.Parameters.AddWithValue("@diskon", diskon)
        Cmd.Parameters.AddWithValue("@diskon1", diskon1)
        Cmd.Parameters.AddWithValue("@s_lokasi", S_Lokasi)
        Cmd.Parameters.AddWithValue("@s_value", s_value)
        Dim stoknya As Integer
        stoknya = Cmd.ExecuteNonQuery()

        'Kartustok
        kartustok.FNoReferensi = KunciTran
        kartustok.FKodeBrg = Kodebrg
        kartustok.FKeluar = 0
        kartustok.FMasuk = qty
        kartustok.FHargaPokok = 0
        Dim wr As Integer
        ' S_Lokasi must hold a single whole number here; the conversion to Integer throws
        ' otherwise.
        wr = _s_lokasi
        kartustok.InsertMasuk(wr)
        Dim stokupdate As New MySqlCommand
        stokupdate.CommandText = String.Format("Update masterbrg SET stok{0}=stok{1}+@qty where kodebrg=@kodebrg", wr, wr)
        stokupdate.Connection = MySqlKoneksi

        ' The same sign rule as InsertItem applies to both master updates. The card rows are
        ' written regardless.
        If (DFQty < 0 And kenapareturC = 0) Or (DFQty > 0) Then
            stokupdate.Parameters.AddWithValue("qty", qty)
            stokupdate.Parameters.AddWithValue("@kodebrg", Kodebrg)
            stokupdate.ExecuteNonQuery()
        End If
        'Kartustok
        kartustok.FNoReferensi = KunciTran
        kartustok.FKodeBrg = Kodebrg
        kartustok.FKeluar = qty
        kartustok.FMasuk = 0
        kartustok.FHargaPokok = 0
        kartustok.InsertKeluar(Lokasi_cl)
        Dim stokupdate1 As New MySqlCommand
        stokupdate1.CommandText = String.Format("Update masterbrg SET stok{0}=stok{1}-@qty where kodebrg=@kodebrg", Lokasi_cl, Lokasi_cl)
        stokupdate1.Connection = MySqlKoneksi

        If (DFQty < 0 And kenapareturC = 0) Or (DFQty > 0) Then
            stokupdate1.Parameters.AddWithValue("qty", qty)
            stokupdate1.Parameters.AddWithValue("@kodebrg", Kodebrg)
            stokupdate1.ExecuteNonQuery()
        End If


    End Sub
    ''' <summary>
    ''' Books a mutasi line in a transaction. After the detail row, it walks S_Lokasi and s_value in
    ''' parallel. For each location with a positive quantity, it appends an outgoing kartustok row
    ''' with the reduced balance and overwrites masterbrg.stok for that location. The field qty goes
    ''' only into detailnota.
    ''' </summary>
    Public Sub InsertItemMutasi(Optional ByVal NoPend As String = "")
        Using Conn As New MySqlConnection(varConString)
            Conn.Open()
            Dim MysqlT As MySqlTransaction
            MysqlT = Conn.BeginTransaction
            Dim Cmd As New MySqlCommand
            Cmd.CommandText = "Insert Into detailnota SET kunci=@kunci,kodebrg=@kodebrg,qty=@qty," & vbCrLf & _
                        "                        kodetransaksi=@kodetransaksi,nourut=@nourut,harga=@harga," & vbCrLf & _
                        "                        jumlah=@jumlah,hargabeli=@hargabeli,diskon=@diskon,diskon1=@diskon1," & vbCrLf & _
                        "                        s_lokasi=@s_lokasi,s_value=@s_value"
            Cmd.Connection = Conn
            Cmd.Parameters.AddWithValue("@kunci", KunciTran)
            Cmd.Parameters.AddWithValue("@kodebrg", Kodebrg)
            Cmd.Parameters.AddWithValue("@qty", qty)
            Cmd.Parameters.AddWithValue("@kodetransaksi", Mode)
            Cmd.Parameters.AddWithValue("@nourut", NoUrut)
            Cmd.Parameters.AddWithValue("@harga", harga)
            Cmd.Parameters.AddWithValue("@jumlah", jumlah)
            Cmd.Parameters.AddWithValue("@hargabeli", hargabeli)
            Cmd.Parameters.AddWithValue("@diskon", diskon)
            Cmd.Parameters.AddWithValue("@diskon1", diskon1)
            Cmd.Parameters.AddWithValue("@s_lokasi", S_Lokasi)
            Cmd.Parameters.AddWithValue("@s_value", s_value)
            Try
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                MysqlT.Rollback()
                MessageBox.Show("Error Detail Mutasi " & ex.Message)
                Exit Sub
            End Try

            'Kartustok
            Dim nilaiSplit As Object
            Dim value As Object
            ' Both are split on single spaces. If s_value has fewer entries than S_Lokasi,
            ' indexing fails and the exception leaves the Using block without a commit.
            nilaiSplit = Split(s_value, " ")
            value = Split(S_Lokasi, " ")
            Dim counter As Integer = 0
            For Each ise As Object In value
                ' The split text is compared numerically with 0, so "0" or negative entries are
                ' skipped and non-numeric text raises an exception.
                If nilaiSplit(counter) > 0 Then


                    Dim logpath As String = Application.StartupPath & "\LogMutasi.txt"
                    Dim xqty As Double = nilaiSplit(counter)
                    Dim Saldolama As Double
                    ' For these tables the previous balance is taken from the row with the highest
                    ' Id, not the latest tgl as in InsertBeli. A missing row gives 0.
                    Saldolama = MySqlHelper.ExecuteScalar(Conn, String.Format("SELECT saldo FROM kartustok{0} WHERE kodebrg=@kodebrg ORDER BY Id DESC
                                LIMIT 1; ", ise), New MySqlParameter("@kodebrg", Kodebrg))

                    ' The log line is appended at once to LogMutasi.txt in the program folder and
                    ' stays even if the transaction is later rolled back.
                    File.AppendAllText(logpath, Date.Now.ToString("dd-MM-yyyy HH:mm:ss") & " - " & KunciTran & " - " & Kodebrg & " - " & ise & " - Saldo Lama: " & Saldolama.ToString() & Environment.NewLine)

                    Dim saldobaru As Double
                    ' With balance 20 and entry 5, keluar 5 and saldo 15 are written, and stok for
                    ' that location becomes 15.
                    saldobaru = Saldolama - xqty
                    Dim Strsql As String
                    Strsql = String.Format("Insert Into kartustok{0} SET noreferensi=@noreferensi,
                   kodebrg=@kodebrg,keluar=@keluar,masuk=0,
                   saldo=@saldobaru,hargapokok=@hargapokok,nilai=@nilai,
                   hargapokoksaldo=@hargapokoksaldo,nilaisaldo=@nilaisaldo", ise)
                    Dim cmdkika As New MySqlCommand
                    cmdkika.Connection = Conn
                    cmdkika.CommandText = Strsql

                    cmdkika.Parameters.AddWithValue("@noreferensi", KunciTran)
                    cmdkika.Parameters.AddWithValue("@kodebrg", Kodebrg)
                    cmdkika.Parameters.AddWithValue("@keluar", xqty)
                    cmdkika.Parameters.AddWithValue("@saldobaru", saldobaru)
                    cmdkika.Parameters.AddWithValue("@hargapokok", 0)
                    cmdkika.Parameters.AddWithValue("@nilai", 0)
                    cmdkika.Parameters.AddWithValue("@hargapokoksaldo", 0)
                    cmdkika.Parameters.AddWithValue("@nilaisaldo", 0)
                    Try
                        cmdkika.ExecuteNonQuery()


                    Catch ex As Exception
                        MysqlT.Rollback()
                        MessageBox.Show("Error Input Kartu Stok " & ex.Message)
                        Exit Sub
                    End Try

                    Dim stokupdate As New MySqlCommand
                    ' Sets the stock to the card balance rather than subtracting, keeping
                    ' masterbrg equal to the last card row for that location.
                    stokupdate.CommandText = String.Format("Update masterbrg SET stok{0}=@saldobaru where kodebrg=@kodebrg", ise)
                    stokupdate.Connection = Conn
                    stokupdate.Parameters.AddWithValue("saldobaru", saldobaru)
                    stokupdate.Parameters.AddWithValue("@kodebrg", Kodebrg)
                    Try

                        stokupdate.ExecuteNonQuery()


                    Catch ex As Exception
                        MysqlT.Rollback()
                        MessageBox.Show("Error Update Masterbrg " & ex.Message)
                        Exit Sub
                    End Try

                End If

                counter = counter + 1
            Next
            ' Commits only after every listed location has been processed.
            MysqlT.Commit()
            Conn.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Exports the rows of one kodetransaksi-4 nota, with item names and units and the raw
    ''' s_lokasi/s_value text, to an XML file. It returns True after writing. On any error it sends
    ''' the message through EmailClass, shows it, and returns False.
    ''' </summary>
    Public Function EksporMutasi(ByVal NoMutasi As String) As Boolean
        Try
            Dim SqlGetTahun As String
            SqlGetTahun = "SELECT 
                  nota.kunci,
                  DATE_FORMAT(nota.tgl,'%d-%M-%Y') as tgl,
                  nota.userid,
                  detailnota.kodebrg,
                  masterbrg.namabrg,
                  masterbrg.satuan,
                  detailnota.qty,
                  detailnota.s_lokasi,
                  detailnota.s_value 
                FROM nota
                  INNER JOIN detailnota
                    ON nota.kunci = detailnota.kunci
                  INNER JOIN masterbrg
                    ON masterbrg.kodebrg = detailnota.kodebrg
                WHERE nota.kodetransaksi = 4 and nota.kunci=@kunci"
            Dim tahun As New DataTable
            Dim cmdtahun As New MySqlCommand
            cmdtahun.Connection = MySqlKoneksi
            cmdtahun.CommandText = SqlGetTahun
            cmdtahun.Parameters.AddWithValue("@kunci", NoMutasi)
            Dim datree As New MySqlDataAdapter(cmdtahun)
            datree.Fill(tahun)
            Dim sumberDS As New raltetroDS
            ' Rows are merged into the Mutasi table of a new typed dataset. The whole dataset is
            ' written, so its other tables appear empty in the file.
            sumberDS.Tables("Mutasi").Merge(tahun)
            'ekspor
            Upload.MutasiFolder()
            Dim Folder As String = Upload.Folder
            Dim filez As FileInfo()
            Dim dir As DirectoryInfo = New DirectoryInfo(Folder)
            ' The default target is Folder\{Lokasi}mutasi_{NoMutasi}.xml.
            Dim PathFileName As String = Upload.Folder & String.Format("\{0}mutasi_", Lokasi_cl) & NoMutasi & ".xml"
            ' Any XML file under the folder tree whose name contains NoMutasi replaces the target
            ' path. The last match wins, so re-exporting overwrites that file in place, even in a
            ' subfolder.
            filez = dir.GetFiles("*" & NoMutasi & "*.xml", SearchOption.AllDirectories)
            For Each fl As FileInfo In filez
                PathFileName = ""
                PathFileName = fl.DirectoryName & "\" & fl.Name
            Next
            Try
                ' Failure to delete is ignored; WriteXml then attempts to write the file anyway.
                If File.Exists(PathFileName) Then
                    File.Delete(PathFileName)
                End If
            Catch ex As Exception

            End Try

            sumberDS.WriteXml(PathFileName)
            Return True
        Catch ex As Exception
            Dim eml As New EmailClass
            eml.SendMail(ex.Message, "Error Mutasi")
            MsgBox(ex.Message)
            Return False
        End Try


    End Function
    Property FPotongan As Decimal
        Get
            Return Potongan
        End Get
        Set(value As Decimal)
            Potongan = value
        End Set
    End Property
    Property DFDiskon1 As Integer
        Get
            Return diskon1
        End Get
        Set(value As Integer)
            diskon1 = value
        End Set
    End Property

    Property DFDiskon As Integer
        Get
            Return diskon
        End Get
        Set(value As Integer)
            diskon = value
        End Set
    End Property

    Property DFHargaBeli As Decimal
        Get
            Return hargabeli
        End Get
        Set(value As Decimal)
            hargabeli = value
        End Set
    End Property

    Property DFJumlah As Decimal
        Get
            Return jumlah
        End Get
        Set(value As Decimal)
            jumlah = value
        End Set
    End Property

    ''' <summary>
    ''' harga is an Integer, so a fractional value assigned from Decimal is rounded on conversion.
    ''' jumlah and hargabeli keep decimals.
    ''' </summary>
    Property DFharga As Integer
        Get
            Return harga
        End Get
        Set(value As Integer)
            harga = value
        End Set
    End Property

    Property DFNoUrut As String
        Get
            Return NoUrut
        End Get
        Set(value As String)
            NoUrut = value
        End Set
    End Property

    ''' <summary>
    ''' The sign of this quantity drives the stock direction in Repackdetail and the master-update
    ''' rule in InsertItem and InsertItemMutasiGudang.
    ''' </summary>
    Property DFQty As Double
        Get
            Return qty
        End Get
        Set(value As Double)
            qty = value
        End Set
    End Property

    Property DFKodeBrg As String
        Get
            Return Kodebrg
        End Get
        Set(value As String)
            Kodebrg = value
        End Set
    End Property

    Property FTotalNota As Decimal
        Get
            Return TotalNota
        End Get
        Set(value As Decimal)
            TotalNota = value
        End Set
    End Property

    Property FBayarNota As Decimal
        Get
            Return BayarNota
        End Get
        Set(value As Decimal)
            BayarNota = value
        End Set
    End Property

    Property FTagihanNota As Decimal
        Get
            Return TagihanNota
        End Get
        Set(value As Decimal)
            TagihanNota = value
        End Set
    End Property

    Property FBiayaKirim As Decimal
        Get
            Return BiayaKirim
        End Get
        Set(value As Decimal)
            BiayaKirim = value
        End Set
    End Property

    Property FBiayaKartu As Decimal
        Get
            Return Biayakartu
        End Get
        Set(value As Decimal)
            Biayakartu = value
        End Set
    End Property

    Property FNokartu As String
        Get
            Return NoKartu
        End Get
        Set(value As String)
            NoKartu = value
        End Set
    End Property

    Property FBayarKartu As Decimal
        Get
            Return BayarKartu
        End Get
        Set(value As Decimal)
            BayarKartu = value
        End Set
    End Property

    Property FNoPeriode As String
        Get
            Return NoPeriode
        End Get
        Set(value As String)
            NoPeriode = value
        End Set
    End Property

    Property FUserId As String
        Get
            Return UserId
        End Get
        Set(value As String)
            UserId = value
        End Set
    End Property

    Property FKeterangan As String
        Get
            Return Keterangan
        End Get
        Set(value As String)
            Keterangan = value
        End Set
    End Property

    Property FCustomer As String
        Get
            Return Customer
        End Get
        Set(value As String)
            Customer = value
        End Set
    End Property

    Property FTglTran As String
        Get
            Return TglTran
        End Get
        Set(value As String)
            TglTran = value
        End Set
    End Property

    ''' <summary>
    ''' Set this before the nota call. Read it after NewBeli, NewMutasi or NewTrans, because those
    ''' may replace it with a fresh key that the line methods then use.
    ''' </summary>
    Property FKunciTran As String
        Get
            Return KunciTran
        End Get
        Set(value As String)
            KunciTran = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as kodetransaksi by the temp methods, NewMutasi and most detail inserts. NewBeli,
    ''' NewTrans and RepackIns use their own codes instead.
    ''' </summary>
    Property FModeTransaksi As ModeTransaksi
        Get
            Return Mode
        End Get
        Set(value As ModeTransaksi)
            Mode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the same table instance that LoadCustomer clears and refills, so a bound view
    ''' updates on each KunciTransaksi call.
    ''' </summary>
    ReadOnly Property FCustomerData As DataTable
        Get
            Return CustomerData
        End Get

    End Property
    ''' <summary>
    ''' Empty until LoadSup is called; after that it holds the distinct kodesup values.
    ''' </summary>
    ReadOnly Property FSupData As DataTable
        Get
            Return SupData
        End Get

    End Property
End Class

' Shows and prints the state of the open cashier period. On load, reportAktif reads the open
' period joined with its notes into DTmaster, binds it to a local RDLC report, and records the
' period number and opening cash in NoPer and awalkas. The load handler then uses those two values
' to fill the sales, payout and balance boxes. Button1 builds a 32-column plain-text slip through
' PrintHeader2, PrintItem2 and Footer2, in that order, all appending to the shared TextToPrint,
' then sends it to the receipt printer as a raw file. These printing steps read DTmaster and
' NoPer, so they depend on reportAktif having run.
Imports MySql.Data.MySqlClient
Imports RawPrint
Imports System.IO

Public Class ReportAktif_form
    Dim Mdata As New Mysql_class
    Dim DTmaster As New DataTable
    Dim Tjual As New JualClass
    ''' <summary>
    ''' Period number from the first open-period row; every sum query in the form filters on it.
    ''' </summary>
    Dim NoPer As String
    ''' <summary>
    ''' Slip text built up by the three print steps; it is cleared before and after each print.
    ''' </summary>
    Dim TextToPrint As String = ""
    Dim StringToPrint As String
    Dim hargas As String
    Private mstrOpenDrawerCode = ChrW(27) & "p07y"
    Private mstrPartialCutCode = ChrW(27) & "i"
    Private mstrFullCutCode = ChrW(27) & "m"
    ''' <summary>
    ''' Slip width in characters, used to centre the title and rules.
    ''' </summary>
    Dim panjang2 As Integer = 32
    ''' <summary>
    ''' Opening cash of the open period, read from the first report row.
    ''' </summary>
    Dim awalkas As Decimal

    Private Sub ReportAktif_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only this title loads the open-period data; otherwise NoPer stays unset, the sums below
        ' match no rows and the boxes show zeros.
        If Me.Text = "Cetak Aktif" Then
            reportAktif()

        End If
        ReportViewer1.RefreshReport()


        Try
            ' SUM over no matching notes returns NULL, CDec of that throws, and the catch shows 0
            ' sales.
            TotalJual.DecimalValue = CDec(MySqlHelper.ExecuteScalar(Mdata.MySqlKoneksi, "select sum(tagihan) from nota where noperiode=@noper", New MySqlParameter("@noper", NoPer)))
        Catch ex As Exception
            TotalJual.DecimalValue = 0
        End Try

        JAwal.DecimalValue = awalkas
        Try
            TotalKeluar.DecimalValue = CDec(MySqlHelper.ExecuteScalar(Mdata.MySqlKoneksi, "select sum(jumlah) from pengeluarankasir where noperiode=@noper", New MySqlParameter("@noper", NoPer)))
        Catch ex As Exception
            ' The same NULL case for payouts shows 0 payouts.
            TotalKeluar.DecimalValue = 0
        End Try
        ' Balance is opening cash plus sales minus payouts, e.g. 100000 + 250000 - 50000 = 300000;
        ' Footer2 prints the same figure from fresh queries.
        TotalSaldo.DecimalValue = awalkas + TotalJual.DecimalValue - TotalKeluar.DecimalValue
    End Sub

    Private Sub reportAktif()
        ' The LEFT JOIN keeps an open period that has no notes as one row with NULL note columns,
        ' so DTmaster is not empty while a period is open.
        Dim tcmd As New MySqlCommand With {
            .CommandText = "Select  nota.kunci,
           periodekasir.tgl_create As tanggal,
          nota.tagihan as total,
           periodekasir.jumlahawalkas,
          periodekasir.noperiode, periodekasir.userid 
        From periodekasir
          LEFT Join nota
            On periodekasir.noperiode = nota.noperiode where periodekasir.status='OPEN' order by koljumlah",
            .Connection = Mdata.MySqlKoneksi
        }

        Dim tDA As New MySqlDataAdapter(tcmd)

        tDA.Fill(DTmaster)
        DTmaster.TableName = "periodekasir"
        ' The report reads from the typed dataset's table, so the loaded rows are merged into it
        ' before binding.
        Dim sDataSet As raltetroDS = New raltetroDS
        sDataSet.Tables("Periodekasir").Merge(DTmaster)


        With ReportViewer1
            .ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\Report_Aktif.rdlc"
            .LocalReport.DataSources.Clear()
            ' The name DataSet1 must match the dataset name declared in the RDLC file.
            .LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", sDataSet.Tables("periodekasir")))
            .DocumentMapCollapsed = True
            .SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.Normal)
        End With
        ' Column 4 is noperiode. Only the first row is read, so at least one open period must
        ' exist, and with several open periods the totals follow whichever sorts first.
        NoPer = DTmaster(0)(4)
        awalkas = DTmaster(0)("jumlahawalkas")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim RawPrinter As New Printer
        TextToPrint = ""
        PrintHeader2()
        PrintItem2()
        Footer2()
        Dim pcFileTemp As String
        ' The tick count gives each slip file a distinct name; the Temp folder under the start-up
        ' path must already exist, since WriteAllText does not create folders.
        pcFileTemp = Application.StartupPath + "\Temp\" + CStr(Now.Ticks) + ".prn"
        File.WriteAllText(pcFileTemp, TextToPrint)
        RawPrinter.PrintRawFile(Tjual.FPrinterEcer, pcFileTemp, False)
        ' Cleared again so a later slip does not carry this one's text.
        TextToPrint = ""
    End Sub
    Private Sub PrintHeader2()
        Dim StringToPrint As String
        Dim StringToPrint2 As String
        Dim StringToPrint3 As String
        Dim Pjg As Integer
        Dim Posisi As String

        StringToPrint = "Cetak Periode Aktif"
        Pjg = StringToPrint.Length
        ' Centring: (32 - 19) / 2 = 6.5, which VB rounds to even when passing it to Space, giving
        ' 6 spaces before the 19-character title.
        StringToPrint2 = Space((panjang2 - Pjg) / 2)
        TextToPrint = TextToPrint & StringToPrint2 & StringToPrint & vbCrLf

        StringToPrint = "No. Periode  :" & DTmaster(0)("noperiode").ToString & vbCrLf
        StringToPrint = StringToPrint & "Tanggal      :" & DTmaster(0)("tanggal").ToString & vbCrLf
        StringToPrint = StringToPrint & "User ID      :" & DTmaster(0)("userid").ToString & vbCrLf

        TextToPrint &= StringToPrint

        ' The rule is exactly 32 characters, so its centring pad is zero.
        StringToPrint = "--------------------------------"
        Pjg = StringToPrint.Length
        Posisi = Space((panjang2 - Pjg) / 2)
        TextToPrint = TextToPrint & Posisi & StringToPrint & vbCrLf

        StringToPrint2 = Space(27)
        StringToPrint3 = Space(3)

        ' The heading is spaced so that Total ends at column 32, lining up with the right-aligned
        ' amounts.
        TextToPrint &= "No Transaksi               Total" & vbCrLf

        StringToPrint = "--------------------------------"
        Pjg = StringToPrint.Length
        Posisi = Space((panjang2 - Pjg) / 2)
        TextToPrint = TextToPrint & Posisi & StringToPrint & vbCrLf
    End Sub
    Private Sub PrintItem2()
        Dim kunci As String
        Dim jum As String
        Dim bayars As String = ChrW(27) & "m"
        Dim TeksFinal As String

        TeksFinal = ""


        Dim tot As Integer = 0

        For i As Integer = 0 To DTmaster.Rows.Count - 1
            ' An open period with no notes is one row without a note (kunci NULL): no line.
            If IsDBNull(DTmaster(i)("kunci")) Then Continue For
            With JualForm.DGV

                kunci = DTmaster(i)("kunci")
                jum = NumToCurr(DTmaster(i)("total"))

                Dim p1 As String = kunci.ToString.Length
                Dim p2 As String = jum.Length
                Dim s3 As String
                ' The amount is right-aligned in a 23-character field after the note key, e.g. a
                ' 7-character amount gets 16 spaces; the line is 32 columns wide only when the key
                ' has 9 characters.
                s3 = Space(23 - p2)

                Dim jumlah = s3 & jum

                TeksFinal = TeksFinal & kunci & jumlah & vbCrLf
            End With
        Next
        TextToPrint &= TeksFinal
    End Sub
    Private Sub Footer2()
        Dim topup As Decimal
        ' A separate connection object is used here and closed at the end of the method.
        Dim Mdata As New Mysql_class

        topup = 0
        Dim tBayarTopup As Decimal = 0

        Dim StringToPrint As String
        Dim Pjg As Integer


        StringToPrint = "--------------------------------"
        Pjg = StringToPrint.Length
        TextToPrint = TextToPrint & StringToPrint & vbCrLf

        Dim streturBiaya As String
        Try
            streturBiaya = MySqlHelper.ExecuteScalar(
                   Mdata.MySqlKoneksi,
                   "select sum(tagihan) from nota where noperiode=@noper", New MySqlParameter("@noper", NoPer))
            ' The raw sum is kept as a number for the total before the string is reformatted; if
            ' the query or conversion fails, the slip prints 0 and tBayarTopup stays 0.
            tBayarTopup = streturBiaya

            streturBiaya = NumToCurr(streturBiaya)

        Catch ex As Exception
            streturBiaya = 0
        End Try

        Dim l3 As String = streturBiaya.Length + 2

        Dim simpan = Space(7)
        Dim s3 As String
        ' Right-aligns the value: 7 spaces + 14-character label + (11 - length) spaces + value =
        ' 32 columns; e.g. a 9-character amount gets 2 spaces.
        s3 = Space(13 - l3)
        TextToPrint = TextToPrint & simpan & "Jumlah Nota  :" & s3 & streturBiaya & vbCrLf

        Dim vAwal As String
        Try
            vAwal = MySqlHelper.ExecuteScalar(
                Mdata.MySqlKoneksi,
                "select jumlahawalkas from periodekasir where noperiode=@noper", New MySqlParameter("@noper", NoPer))
            ' Opening cash is read again from the period row rather than taken from awalkas.
            topup = vAwal
            vAwal = NumToCurr(vAwal)
        Catch ex As Exception
            vAwal = 0
        End Try

        Dim pengeluaranKasir As String
        Dim pengeluaranKasirD As Decimal

        Try
            pengeluaranKasir = MySqlHelper.ExecuteScalar(
             Mdata.MySqlKoneksi,
             "select sum(jumlah) from pengeluarankasir where noperiode=@noper", New MySqlParameter("@noper", NoPer))
            pengeluaranKasirD = pengeluaranKasir
            pengeluaranKasir = NumToCurr(pengeluaranKasir)
        Catch ex As Exception
            pengeluaranKasir = 0
            pengeluaranKasirD = 0
        End Try

        l3 = vAwal.Length + 2
        Dim s4 As String
        s4 = Space(13 - l3)
        TextToPrint = TextToPrint & simpan & "JumlahAwalkas:" & s4 & vAwal & vbCrLf

        l3 = pengeluaranKasir.Length + 2
        Dim s5 As String

        s5 = Space(13 - l3)
        TextToPrint = TextToPrint & simpan & "Kas Keluar   :" & s5 & pengeluaranKasir & vbCrLf

        Dim total As String
        ' Same balance as the form shows: opening cash plus sales minus payouts, each taken from
        ' the queries above.
        total = NumToCurr(topup + tBayarTopup - pengeluaranKasirD)

        l3 = total.Length + 2
        Dim s6 As String
        s6 = Space(13 - l3)
        TextToPrint = TextToPrint & simpan & "Total        :" & s6 & total & vbCrLf & vbCrLf & vbCrLf


        ' Trailing blank lines advance the paper after the total.
        TextToPrint = TextToPrint & vbCrLf & vbCrLf & vbCrLf
        Mdata.MySqlKoneksi.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Closed before disposing: under Mono a dialog disposed in its own handler leaves its owner disabled.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Binds the item master list to a separate report in print layout, replacing whatever the
    ''' viewer was showing.
    ''' </summary>
    Private Sub MasterBrg()
        Dim DT8 As New DataTable
        Dim kmd As New MySqlCommand With {
            .CommandText = "SELECT kodebrg, namabrg, satuan, hargajual, diskon1, stok1, stok2, stok3
                    FROM masterbrg",
            .Connection = Mdata.MySqlKoneksi
        }

        Dim kDA As New MySqlDataAdapter(kmd)

        kDA.Fill(DT8)
        DT8.TableName = "masterbrg"

        Dim sDataSet As raltetroDS = New raltetroDS
        sDataSet.Tables(0).Merge(DT8)

        With ReportViewer1
            .ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Masterbarang.rdlc"
            .LocalReport.DataSources.Clear()
            .LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", sDataSet.Tables("masterbrg")))
            .DocumentMapCollapsed = True
            .SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        End With

    End Sub

    ''' <summary>
    ''' Closes the connections of both helper objects when the form closes.
    ''' </summary>
    Private Sub ReportAktif_form_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Mdata.MySqlKoneksi.Close()
        Tjual.MySqlKoneksi.Close()
        Me.Dispose()
    End Sub
End Class

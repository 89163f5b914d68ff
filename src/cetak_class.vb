' Builds plain-text receipts with printer control codes in the Texttoprint buffer, saves each one
' as a uniquely named .prn file under the Temp folder and sends that file unchanged to a named
' printer. PrintHeader, ItemsToBePrinted and PrintFooter lay out a 64-column receipt, and
' PrintHeader2, PrintItem2 and Footer2 lay out a 40-column one. A header must come first because
' it clears the buffer, items are then appended one per call, and the footer finishes the text,
' writes the file and stores its name in filename. CetakLaporan prints whichever file the last
' footer or Testing wrote.
Imports System.IO

Public Class cetak_class

    Dim mstrOpenDrawerCode = Chr(27) & "p" & Chr(48) & "7y"
    Dim mstrPartialCutCode = Chr(27) & "i"
    Dim mstrFullCutCode = Chr(27) & "m"
    ''' <summary>
    ''' PrintHeader, PrintHeader2 and Testing reset this buffer; the item and footer methods only
    ''' append to it.
    ''' </summary>
    Private Texttoprint As String = ""
    Dim PANJANG As Integer = 67
    ''' <summary>
    ''' Width of the 40-column layout, used for centring and truncation in PrintHeader2, PrintItem2
    ''' and Footer2.
    ''' </summary>
    Dim panjang2 As Integer = 40
    Dim filez As String
    ''' <summary>
    ''' Name of the last saved .prn file; CetakLaporan prints exactly this file, so each newly saved
    ''' receipt replaces the one it will send.
    ''' </summary>
    Dim filename As String
    ''' <summary>
    ''' Starts a new 64-column receipt: the buffer is cleared and begins with DRAFT_17, then the
    ''' shop name, address and phone, rule lines of 64 dashes, nota and date, cashier and customer,
    ''' and the column headings.
    ''' </summary>
    Sub PrintHeader(ByVal NamaP As String, ByVal AlamatP As String, ByVal TelpPAs As String,
                    ByVal NoNota As String, ByVal Tgl As String, ByVal Opr As String, ByVal Customer As String)
        Texttoprint = ""
        Texttoprint = DRAFT_17 + vbCr + vbLf
        Dim temp As String = ""
        Dim text2print As String
        text2print = NamaP & Chr(13) + Chr(10) & AlamatP & Chr(13) + Chr(10)
        Texttoprint += text2print
        temp = "Telp " + TelpPAs + vbCr + vbLf
        text2print = temp
        Texttoprint += text2print
        Dim garis As String
        garis = New String("-", 64)
        temp = garis
        text2print = temp
        Texttoprint += text2print + vbCr + vbLf
        text2print = "No.Nota    : " & NoNota & "/" & Tgl
        Texttoprint += text2print + vbCr + vbLf
        text2print = "Kasir      : " & Opr & "/ Pelanggan:" & Customer
        Texttoprint += text2print + vbCr + vbLf

        text2print = garis
        Texttoprint += text2print + vbCr + vbLf
        Dim Spacex As String

        Spacex = New String(" ", 3)
        ' "Nama Barang" plus 27 spaces is 38 characters, the same width ItemsToBePrinted puts
        ' before the quantity when the row number has one digit (1 + 1 + 35 + 1), so the Qty
        ' heading starts where the 6-character quantity column starts.
        Texttoprint += "Nama Barang" & New String(" ", 27) & "Qty" & Spacex & "@Harga        Jumlah" & vbCr & vbLf
        text2print = garis
        Texttoprint += text2print + vbCr + vbLf

    End Sub
    ''' <summary>
    ''' Appends one 64-column item row; every argument is optional, and numbers that do not parse as
    ''' Double in the current culture print as 0.
    ''' </summary>
    Sub ItemsToBePrinted(Optional ByVal urut As Integer = 0, Optional ByVal nama As String = "", Optional ByVal qty As String = "",
                         Optional ByVal harga As String = "", Optional ByVal jumlahharga As String = "")

        Dim stringdec As String = String.Empty
        Dim kodebrg As String = urut.ToString
        Dim namabrg As String = If(nama Is Nothing, String.Empty, nama.ToString)
        ' Names are cut or padded to exactly 35 characters so the numeric columns start at the
        ' same position on every row.
        If namabrg.Length > 35 Then
            namabrg = namabrg.Substring(0, 35)
        Else
            namabrg = namabrg.PadRight(35)
        End If
        Dim dblqty As Double = 0D
        Dim qtyx As String
        Double.TryParse(Convert.ToString(qty), dblqty)
        ' The quantity prints as a whole number, rounded with halves to even (2.5 prints as 2),
        ' right-aligned in 6 characters.
        qtyx = CInt(dblqty).ToString.PadLeft(6)
        'desimaltanpa
        Dim dblharga As Double = 0D
        Dim hargax As String
        Double.TryParse(Convert.ToString(harga), dblharga)
        ' Price and line total print without decimals, grouped according to the current culture
        ' and right-aligned in 10 and 13 characters; PadLeft never truncates, so longer values
        ' push the row wider.
        hargax = FormatNumber(dblharga, 0).ToString.PadLeft(10)

        Dim dblHJ As Double = 0D
        Dim jumlahhargax As String
        Double.TryParse(Convert.ToString(jumlahharga), dblHJ)
        jumlahhargax = FormatNumber(dblHJ, 0).ToString.PadLeft(13)

        stringdec = kodebrg & " " & namabrg & " " & qtyx & hargax & jumlahhargax + vbCr + vbLf

        Texttoprint += stringdec

    End Sub
    ''' <summary>
    ''' Closes the 64-column receipt with the amount lines, DRAFT_12, the thank-you lines, three
    ''' blank lines and the cut code, then writes the buffer to a new file. The amounts are printed
    ''' exactly as passed, without formatting.
    ''' </summary>
    Sub PrintFooter(ByVal jumlahnota As String, ByVal potongan As String,
                    ByVal biayakirim As String,
                    ByVal Total As String, ByVal bayar As String, ByVal kembali As String)


        Dim garisf As String
        garisf = New String("-", 64)

        Dim X As String

        X = garisf
        Dim panjangkar = X.Length
        Dim spaceawal = New String(" ", Math.Round((PANJANG - panjangkar) / 2))

        Texttoprint += X + vbCr + vbLf
        Dim a As String

        Dim Panjangtot As Integer
        Dim nominal As String
        nominal = jumlahnota
        a = nominal.Length

        Dim fspace As String


        fspace = New String(" ", 27)
        ' Each amount line is 27 spaces, a 13-character label and 24 minus the value's length in
        ' spaces, so values end at column 64 under the rule line; "150,000" (7 characters) gets 17
        ' spaces. A value longer than 24 characters makes the count negative and New String
        ' throws.
        Panjangtot = 24 - a
        Dim Lspace As String
        Lspace = New String(" ", Panjangtot)
        Texttoprint += fspace + "Jumlah Nota :" + Lspace + nominal + vbCr + vbLf
        'Potongan
        Dim b As String
        Dim nominal2 As String
        nominal2 = potongan
        b = nominal2.Length
        Dim fspace2, Lspace2 As String

        fspace2 = New String(" ", 27)
        Panjangtot = 24 - b
        Lspace2 = New String(" ", Panjangtot)
        Texttoprint += (fspace + "Potongan    :" + Lspace2 + nominal2) + vbCr + vbLf
        'biaya kirim
        Dim c As String
        Dim nominal3 As String
        nominal3 = biayakirim
        c = nominal3.Length

        Dim fspace3, Lspace3 As String


        fspace3 = New String(" ", 27)
        Panjangtot = 24 - c
        Lspace3 = New String(" ", Panjangtot)
        Texttoprint += (fspace + "Biaya Kirim :" + Lspace3 + nominal3) + vbCr + vbLf

        'Total
        Dim d As String
        Dim nominal4 As String
        nominal4 = Total
        d = nominal4.Length

        Dim fspace4, Lspace4 As String

        fspace4 = New String(" ", 27)
        Panjangtot = 24 - d
        Lspace4 = New String(" ", Panjangtot)

        Texttoprint += (fspace + "TOTAL       :" + Lspace4 + nominal4) + vbCr + vbLf

        'Bayar
        Dim d2, nominal5 As String
        nominal5 = bayar
        d2 = nominal5.Length

        Dim fspace5, Lspace5 As String

        fspace5 = New String(" ", 27)
        Panjangtot = 24 - d2
        Lspace5 = New String(" ", Panjangtot)
        Texttoprint += (fspace5 + "BAYAR       :" + Lspace5 + bayar) + vbCr + vbLf
        'Kembali
        Dim d3, nominal6 As String
        nominal6 = kembali
        d3 = nominal6.Length

        Dim fspace6, Lspace6 As String

        fspace6 = New String(" ", 27)
        Panjangtot = 24 - d3
        Lspace6 = New String(" ", Panjangtot)
        Texttoprint += (fspace6 + "KEMBALI     :" + Lspace6 + kembali) + vbCr + vbLf
        Texttoprint += DRAFT_12 + vbCr + vbLf
        ' teks tanda terima kasih
        Dim TEXTA, TEXTB, TEXTC As String
        TEXTA = "Barang yang sudah diBELI"
        Dim panjangTa As Integer = TEXTA.Length
        ' The indent is a quarter of the room left in 64 columns: this 24-character line gets 10
        ' spaces, and the two 32-character lines below get 8 each.
        Dim SpaceA As String = New String(" ", Math.Round((garisf.Length - panjangTa) / 4))

        Texttoprint += SpaceA + TEXTA + Chr(13) + Chr(10)

        TEXTB = "TDK DPT di KEMBALI-kan/ di-TUKAR"
        Dim panjangtb As Integer = TEXTB.Length
        Dim Spaceb As String = New String(" ", Math.Round((garisf.Length - panjangtb) / 4))
        Texttoprint += Spaceb + TEXTB + Chr(13) + Chr(10)


        TEXTC = "Terima Kasih Atas Kunjungan Anda"
        Dim panjangtc As Integer = TEXTC.Length
        Dim spacec As String = New String(" ", Math.Round((garisf.Length - panjangtc) / 4))
        Texttoprint += spacec + TEXTC + Chr(13) + Chr(10)

        Texttoprint += vbCr + vbLf
        Texttoprint += vbCr + vbLf
        Texttoprint += vbCr + vbLf

        'If partial cut is not supported by the printer. use the following line instead
        Texttoprint &= mstrFullCutCode
        ' Ticks gives each file a distinct name unless two receipts are saved at the same clock
        ' reading, in which case the later one overwrites the earlier.
        filename = Now.Ticks & ".prn"
        'save into text
        filez = Application.StartupPath & "\Temp\" & filename
        File.WriteAllText(filez, Texttoprint)
    End Sub
    'new coding 2
    Sub PrintHeader2(ByVal NamaP As String, ByVal AlamatP As String, ByVal TelpPAs As String,
                    ByVal NoNota As String, ByVal Tgl As String, ByVal Opr As String)
        ' Starts a new 40-column receipt: shop name, address, phone and rule lines are centred,
        ' while the nota, date and cashier lines start at the left margin.
        Texttoprint = ""

        Dim temp As String = NamaP
        Dim panjang As Integer = temp.Length
        ' Centring pads with round((40 - length) / 2) spaces, rounding halves to even, so a
        ' 15-character name gets 12 spaces; text longer than 40 characters gives a negative count
        ' and New String throws.
        Dim bedoln = New String(" ", Math.Round((panjang2 - panjang) / 2))
        Texttoprint += bedoln + temp + vbCr + vbLf

        temp = AlamatP
        panjang = temp.Length
        Dim atas As String = New String(" ", Math.Round((panjang2 - panjang) / 2))

        Texttoprint += atas + temp + vbCr + vbLf

        temp = "Telp " + TelpPAs
        panjang = temp.Length

        Dim telpa As String = New String(" ", Math.Round((panjang2 - panjang) / 2))
        Texttoprint += telpa + temp + vbCr + vbLf

        Dim garis As String
        garis = New String("-", 40)
        temp = garis
        panjang = temp.Length
        Dim garisan As String = New String(" ", Math.Round((panjang2 - panjang) / 2))
        Texttoprint += garisan + temp + vbCr + vbLf
        temp = "No.Nota    : " + NoNota
        panjang = temp.Length
        Dim spaspa As String = New String(" ", 5)
        Texttoprint += temp + vbCr + vbLf

        temp = "Tanggal    : " + Tgl
        panjang = temp.Length
        Texttoprint += temp + vbCr + vbLf
        '------------------opr-----------------------------------------------------------

        temp = "Kasir      : " + Opr
        panjang = temp.Length
        Dim spaspb As String = New String(" ", 5)

        Texttoprint += temp + vbCr + vbLf

        temp = garis
        panjang = temp.Length
        Dim bedoln2 = New String(" ", Math.Round((panjang2 - panjang) / 2))
        Texttoprint += bedoln2 + temp + vbCr + vbLf
        Dim Spacex As String
        Dim spPendek As String

        Spacex = New String(" ", 27)
        spPendek = New String(" ", 3)

        Texttoprint += "    Qty  @Hrga    d1(%)   d2(%)   Jumlah" + vbCr + vbLf
        temp = garis
        panjang = temp.Length
        Dim bedoln3 = New String(" ", Math.Round((panjang2 - panjang) / 2))

        Texttoprint += bedoln3 + temp + vbCr + vbLf

    End Sub
    'new code 2
    Sub PrintItem2(ByVal nama As String, ByVal qty As String, ByVal harga As String,
                  ByVal jumlahharga As String, ByVal diskon1 As String, ByVal diskon2 As String)
        ' Appends one item as two lines: the name, cut to 40 characters, then qty, price, both
        ' discounts and the line total, right-aligned in widths of 4, 11, 3, 6 and 12 characters.
        Dim stringdec As String = ""
        Dim stringdes As String = Chr(27) & "m"
        Dim stringpassut As Integer = 0
        Dim template As String = ""
        Dim panjangnama As String


        panjangnama = nama.ToString.Length
        template = nama
        If template.Length > panjang2 Then
            template = Left(template, panjang2)
        End If

        Dim Spqty As String
        Dim setnum As String
        setnum = qty
        Dim setnum2 As String = setnum.Trim
        Dim panjangence As Integer = setnum2.Length
        Dim batasence As Integer = 4 - panjangence
        Dim qtymin1 As String

        qtymin1 = New String(" ", Math.Round(batasence))
        Spqty = qtymin1 + qty

        Dim dpnol As String
        'harga
        dpnol = harga.ToString.Length
        Dim panjangnol2 As String
        Dim Panjangol, batasnol As Double

        Panjangol = 11
        batasnol = Panjangol - dpnol
        panjangnol2 = New String(" ", Math.Round(batasnol))
        Dim Spharga As String = panjangnol2 + harga

        Dim Spjumlahharga As String
        Dim batasjumlah As String
        batasjumlah = jumlahharga.Length()
        Dim spjumlahnol As String = New String(" ", Math.Round(12 - batasjumlah))
        Spjumlahharga = spjumlahnol + jumlahharga

        Dim spDiskon2nol As String = New String(" ", 8 - diskon2.Length - 2)
        Dim spDiskon1nol As String = New String(" ", 3 - diskon1.Length)

        ' For qty "2", price "12,500", discounts "10" and "5" and total "22,500", the second line
        ' is "   2", "     12,500", " 10", "     5" and "      22,500", 36 characters in all. A
        ' value wider than its column makes a pad count negative and New String throws.
        stringdec += template + vbCr + vbLf + Spqty + Spharga + spDiskon1nol + diskon1 + spDiskon2nol + diskon2 + Spjumlahharga + vbCr + vbLf
        Dim tester As String = stringdec.Length
        Texttoprint += stringdec

    End Sub
    ''' <summary>
    ''' Closes the 40-column receipt like PrintFooter but without DRAFT_12: each amount line is 7
    ''' spaces, a 13-character label and 19 minus the value's length in spaces, so values end at
    ''' column 39, and "150,000" gets 12 spaces.
    ''' </summary>
    Sub Footer2(ByVal jumlahnota As String, ByVal potongan As String,
                    ByVal biayakirim As String,
                    ByVal Total As String, ByVal bayar As String, ByVal kembali As String)

        Dim garisp As String
        Dim pnmp As Integer

        garisp = New String("-", panjang2)

        pnmp = garisp.Length
        Dim spaceawal = New String(" ", Math.Round((panjang2 - pnmp) / 2))
        Texttoprint += garisp + vbCr + vbLf
        Dim a As String


        Dim Panjangtot As Integer
        Dim nominal As String
        nominal = jumlahnota
        a = nominal.Length

        Dim fspace As String


        fspace = New String(" ", 7)
        Panjangtot = 19 - a
        Dim Lspace As String
        Lspace = New String(" ", Panjangtot)
        Texttoprint += fspace + "Jumlah Nota :" + Lspace + nominal + vbCr + vbLf
        'Potongan
        Dim b As String
        Dim nominal2 As String
        nominal2 = potongan
        b = nominal2.Length
        Dim fspace2, Lspace2 As String

        fspace2 = New String(" ", 7)
        Panjangtot = 19 - b
        Lspace2 = New String(" ", Panjangtot)
        Texttoprint += fspace + "Potongan    :" + Lspace2 + nominal2 + vbCr + vbLf
        'biaya kirim
        Dim c As String
        Dim nominal3 As String
        nominal3 = biayakirim
        c = nominal3.Length

        Dim fspace3, Lspace3 As String


        fspace3 = New String(" ", 7)
        Panjangtot = 19 - c
        Lspace3 = New String(" ", Panjangtot)
        Texttoprint += (fspace + "Biaya Kirim :" + Lspace3 + nominal3) + vbCr + vbLf

        'Total
        Dim d As String
        Dim nominal4 As String
        nominal4 = Total
        d = nominal4.Length

        Dim fspace4, Lspace4 As String

        fspace4 = New String(" ", 7)
        Panjangtot = 19 - d
        Lspace4 = New String(" ", Panjangtot)

        Texttoprint += (fspace + "TOTAL       :" + Lspace4 + Total) + vbCr + vbLf

        '-----------------------------------bayar----------------------------
        Dim pnb As String

        pnb = bayar.Length

        Dim fspace5, Lspace5 As String

        fspace5 = New String(" ", 7)
        Panjangtot = 19 - pnb
        Lspace5 = New String(" ", Panjangtot)
        Texttoprint += (fspace + "BAYAR       :" + Lspace5 + bayar) + vbCr + vbLf
        'Kembali
        Dim d3, nominal6 As String
        nominal6 = kembali
        d3 = nominal6.Length

        Dim fspace6, Lspace6 As String

        fspace6 = New String(" ", 7)
        Panjangtot = 19 - d3
        Lspace6 = New String(" ", Panjangtot)
        Texttoprint += (fspace + "KEMBALI     :" + Lspace6 + kembali) + vbCr + vbLf
        ' teks tanda terima kasih
        Dim TEXTA, TEXTB, TEXTC As String
        TEXTA = "Barang yang sudah diBELI"
        Dim panjangTa As Integer = TEXTA.Length
        ' The thank-you lines are centred in 40 columns: this 24-character line gets 8 spaces and
        ' the two 32-character lines get 4 each.
        Dim SpaceA As String = New String(" ", Math.Round((panjang2 - panjangTa) / 2))

        Texttoprint += SpaceA + TEXTA + Chr(13) + Chr(10)

        TEXTB = "TDK DPT di KEMBALI-kan/ di-TUKAR"
        Dim panjangtb As Integer = TEXTB.Length
        Dim Spaceb As String = New String(" ", Math.Round((panjang2 - panjangtb) / 2))
        Texttoprint += Spaceb + TEXTB + Chr(13) + Chr(10)


        TEXTC = "Terima Kasih Atas Kunjungan Anda"
        Dim panjangtc As Integer = TEXTC.Length
        Dim spacec As String = New String(" ", Math.Round((panjang2 - panjangtc) / 2))
        ' Together with the next line this puts seven line breaks after the last text, leaving six
        ' blank lines before the cut code.
        Texttoprint += spacec + TEXTC + Chr(13) + Chr(10) + Chr(13) + Chr(10) + Chr(13) + Chr(10)

        Texttoprint += vbCr + vbLf + vbCr + vbLf + vbCr + vbLf + vbCr + vbLf
        'If partial cut is not supported by the printer. use the following line instead
        Texttoprint &= mstrFullCutCode
        'save into text
        filename = Now.Ticks & ".prn"
        filez = Application.StartupPath & "\Temp\" & filename
        File.WriteAllText(filez, Texttoprint)
    End Sub

    ''' <summary>
    ''' ESC_CHAR is character 27, which opens each of these printer control strings; PrintHeader
    ''' starts with DRAFT_17 and PrintFooter inserts DRAFT_12 before its closing lines.
    ''' </summary>
    Public Const ESC_CHAR As String = Chr(27)
    Public Const BOLD_S As String = ESC_CHAR & "E"
    Public Const BOLD_C As String = ESC_CHAR & "F"
    Public Const ITALIC_S As String = ESC_CHAR & "4"
    Public Const ITALIC_C As String = ESC_CHAR & "5"
    Public Const UNDER_L_S As String = ESC_CHAR & "-1"
    Public Const UNDER_L_C As String = ESC_CHAR & "-0"
    Public Const DRAFT_5 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "P" & ESC_CHAR & "W" & Chr(1) & Chr(18) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_6 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "M" & ESC_CHAR & "W" & Chr(1) & Chr(18) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_10 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "P" & ESC_CHAR & "W" & Chr(0) & Chr(18) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_12 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "M" & ESC_CHAR & "W" & Chr(0) & Chr(18) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_15 As String = Chr(27) + Chr(0) + Chr(27) + Chr(120) + Chr(0) + Chr(27) + Chr(103) + Chr(27) + Chr(87) + Chr(0) + Chr(18) + Chr(27) + Chr(36) + Chr(32) + Chr(1)
    Public Const DRAFT_17 As String = Chr(27) + Chr(0) + Chr(27) + Chr(120) + Chr(0) + Chr(27) + Chr(27) + Chr(0) + Chr(15) + Chr(27) + Chr(36) + Chr(32) + Chr(1)
    Public Const DRAFT_20 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "M" & ESC_CHAR & "W" & Chr(0) & Chr(15) & ESC_CHAR & "$ " & Chr(1)
    ''' <summary>
    ''' Sends the file named by filename from the Temp folder under GlobalFunction.StartPath() to
    ''' the named printer as raw data, so the control codes reach it unchanged. The footers save
    ''' under Application.StartupPath, so both paths have to lead to the same folder. Failures are
    ''' shown in a message box rather than thrown.
    ''' </summary>
    Public Sub CetakLaporan(ByVal Printer As String)
        Try

            Dim rawPrinterHelper As RawPrint.Printer = New RawPrint.Printer
            rawPrinterHelper.PrintRawFile(Printer,
                                              GlobalFunction.StartPath() + String.Format("\Temp\{0}", filename), False)

        Catch ex As Exception
            MessageBox.Show("Printer Ada Masalah " & ex.Message, "Cetak Ada Masalah", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Public Sub Testing(ByVal Printer As String)

        Texttoprint = "Helo World" + vbCr + vbLf
        ' Each pass appends the buffer to itself, doubling it, so ten passes turn one line into
        ' 1024 identical lines.
        For index = 1 To 10

            Texttoprint += Texttoprint
        Next
        filename = Now.Ticks & ".prn"
        'save into text
        filez = Application.StartupPath & "\Temp\" & filename
        File.WriteAllText(filez, Texttoprint)

        CetakLaporan(Printer)
    End Sub
    Public Class MyX
        ''' <summary>
        ''' Starts cmd.exe with /K when permanent is True, which keeps the window open after the
        ''' command finishes, and with /C otherwise, which closes it. Command and arguments are
        ''' joined with spaces, and the call returns without waiting for the process.
        ''' </summary>
        Public Shared Sub RunCommandCom(ByVal command As String,
               ByVal arguments As String, ByVal permanent As Boolean)
            Dim p As Process = New Process()
            Dim pi As ProcessStartInfo = New ProcessStartInfo()
            pi.Arguments = " " & If(permanent = True, "/K", "/C") & " " & command & " " & arguments
            pi.FileName = "cmd.exe"
            p.StartInfo = pi
            p.Start()
        End Sub
    End Class


End Class

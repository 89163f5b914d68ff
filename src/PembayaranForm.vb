Imports MySql.Data.MySqlClient
Public Class PembayaranForm
    ''' <summary>
    ''' One JualClass holds both the header fields and the fields of the current line. Its
    ''' connection lives as long as this form and is closed in the Disposed handler.
    ''' </summary>
    Dim Jual As New JualClass

    Private Sub PembayaranForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BayarTxt.DecimalValue = 0
        KembaliTxt.DecimalValue = 0
        BayarTxt.Focus()
    End Sub

    Private Sub BayarTxt_TextChanged(sender As Object, e As EventArgs) Handles BayarTxt.TextChanged
        ' The change is recomputed on every keystroke and is negative while the payment is short.
        ' For example, 40,000 paid on a 50,000 note shows -10,000.
        KembaliTxt.DecimalValue = BayarTxt.DecimalValue - JumlahNotaLunas.DecimalValue
    End Sub

    Private Sub BayarTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles BayarTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SimpanBtn.Focus()
        End If
    End Sub

    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        ' A payment equal to the total passes with zero change. Only a short payment stops here,
        ' before anything is written.
        If BayarTxt.DecimalValue < JumlahNotaLunas.DecimalValue Then
            MessageBox.Show("Pembayaran Kurang dari Total", "Pembayaran", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            BayarTxt.Focus()
            Exit Sub
        End If
        With JualForm
            ' Header first, then one InsertItem per grid row: line, stock card and stock move.
            Jual.FModeTransaksi = ModeTransaksi.Penjualan
            Jual.FKunciTran = .NomerNotaTxt.Text
            Jual.FCustomer = .CustomerNotaTXT.Text
            Jual.FKeterangan = ""
            Jual.FNoPeriode = .PeriodeBtn.Text
            Jual.FUserId = .UserPeriodeBtn.Text
            Jual.FTotalNota = .JumlahNotaTxt.Text
            Jual.FBiayaKirim = .BiayaKirimTxt.Text
            Jual.FPotongan = .PotonganTxt.Text
            Jual.FTagihanNota = .TotalTxt.Text
            Jual.FBayarNota = BayarTxt.DecimalValue
            Jual.Lokasi = Jual.Company.idToko
            ' NewTrans(1) runs once, before the loop, so every header field above must already be
            ' set. The per-line fields are then overwritten for each row before its InsertItem.
            Jual.NewTrans(1)
            ' Cells are read by position: 0 line number, 1 code, 4 qty, 5 price, 7 and 8 the two
            ' discounts, 9 line total, 10 buy price, 11 return reason. Moving a column in the
            ' sales grid changes both this save and the printed note.
            For a = 0 To .DGV.RowCount - 1
                Jual.DFNoUrut = .DGV.Rows(a).Cells(0).Value
                Jual.DFKodeBrg = .DGV.Rows(a).Cells(1).Value
                Jual.DFQty = .DGV.Rows(a).Cells(4).Value
                Jual.DFharga = .DGV.Rows(a).Cells(5).Value
                Jual.DFDiskon = .DGV.Rows(a).Cells(7).Value
                Jual.DFDiskon1 = .DGV.Rows(a).Cells(8).Value
                Jual.DFJumlah = .DGV.Rows(a).Cells(9).Value
                Jual.DFHargaBeli = .DGV.Rows(a).Cells(10).Value
                ' Hidden column 11: 0 exchanged (back to stock), 1 damaged.
                Jual.kenapaRetur = .DGV.Rows(a).Cells(11).Value
                Jual.InsertItem()
            Next
            ' A resumed parked sale is retired once it is paid.
            If .nopending.Text <> "" Then
                ' This runs only after every line has been written. If the loop throws, the parked
                ' sale keeps its status.
                MySqlHelper.ExecuteNonQuery(Jual.MySqlKoneksi, "update nota_temp set status=1 where kunci=@kunci", New MySqlParameter("@kunci", .nopending.Text))
            End If
            ' Cetak reads the sales grid and the totals, so it runs before MulaiTransaksi is
            ' called on the sales screen.
            Cetak()
            .MulaiTransaksi()
        End With
        ' Closed before disposing: under Mono a dialog disposed in its own handler leaves its owner disabled.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The ecer tier prints the narrow slip on the small printer; the other tiers the wide note on the
    ''' large printer.
    ''' </summary>
    Private Sub Cetak()
        ' Both layouts take their totals from the sales screen and the paid and change amounts
        ' from this form. Only the header and the item lines differ between them.
        Dim Nota As New cetak_class
        Dim Toko = Jual.Company
        With JualForm
            Dim Tgl As String = .TanggalNotaDT.Value.ToString("dd-MM-yyyy")
            If .ecerRadio.Checked = True Then
                Nota.PrintHeader2(Toko.nama, Toko.alamat, Toko.telp, Jual.FKunciTran, Tgl, .UserPeriodeBtn.Text)
                For a = 0 To .DGV.RowCount - 1
                    ' The slip takes the discounts as whole numbers. CInt rounds to even, so 2.5
                    ' prints as 2 and 3.5 as 4.
                    Nota.PrintItem2(CStr(.DGV.Rows(a).Cells(2).Value), CStr(.DGV.Rows(a).Cells(4).Value), CStr(.DGV.Rows(a).Cells(5).Value),
                                    NumToCurr(.DGV.Rows(a).Cells(9).Value), CStr(CInt(.DGV.Rows(a).Cells(7).Value)), CStr(CInt(.DGV.Rows(a).Cells(8).Value)))
                Next
                Nota.Footer2(NumToCurr(.JumlahNotaTxt.Text), NumToCurr(.PotonganTxt.Text), NumToCurr(.BiayaKirimTxt.Text),
                             NumToCurr(.TotalTxt.Text), NumToCurr(BayarTxt.Text), NumToCurr(KembaliTxt.Text))
                Nota.CetakLaporan(Jual.FPrinterEcer)
            Else
                Nota.PrintHeader(Toko.nama, Toko.alamat, Toko.telp, Jual.FKunciTran, Tgl, .UserPeriodeBtn.Text, .CustomerNotaTXT.Text)
                For a = 0 To .DGV.RowCount - 1
                    ' The wide note numbers the items from 1 and leaves out the discounts. It
                    ' passes the raw cell values, not CStr text.
                    Nota.ItemsToBePrinted(a + 1, .DGV.Rows(a).Cells(2).Value, .DGV.Rows(a).Cells(4).Value,
                                          .DGV.Rows(a).Cells(5).Value, .DGV.Rows(a).Cells(9).Value)
                Next
                Nota.PrintFooter(NumToCurr(.JumlahNotaTxt.Text), NumToCurr(.PotonganTxt.Text), NumToCurr(.BiayaKirimTxt.Text),
                                 NumToCurr(.TotalTxt.Text), NumToCurr(BayarTxt.Text), NumToCurr(KembaliTxt.Text))
                Nota.CetakLaporan(Jual.FPrinterGrosir)
            End If
        End With
    End Sub

    Private Sub BatalBtn_Click(sender As Object, e As EventArgs) Handles BatalBtn.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub PembayaranForm_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Both Save and Cancel dispose the form, so each path ends here and closes the connection
        ' of the JualClass.
        Jual.MySqlKoneksi.Close()
    End Sub
End Class

''' <summary>
''' Lets the user pick the names of three printers kept in the user settings: large, small and
''' barcode. Each list offers the installed printers, and its Text is set to the saved name
''' afterwards, so a saved name that is no longer installed still shows as typed. Saving writes all
''' three names at once. Each test button prints to whatever name is in its box, whether saved or
''' not.
''' </summary>
Public Class PrinterForm
    Private Sub PrinterForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The installed printers are offered; a name can also be typed.
        For Each p As String In Printing.PrinterSettings.InstalledPrinters
            PrinterBesarCmb.Items.Add(p)
            PrinterKecilCmb.Items.Add(p)
            PrinterBarcodeCmb.Items.Add(p)
        Next
        PrinterBesarCmb.Text = My.Settings.printerbesar
        PrinterKecilCmb.Text = My.Settings.printerkecil
        PrinterBarcodeCmb.Text = My.Settings.printerbarcode
    End Sub

    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        My.Settings.printerbesar = PrinterBesarCmb.Text
        My.Settings.printerkecil = PrinterKecilCmb.Text
        My.Settings.printerbarcode = PrinterBarcodeCmb.Text
        ' Without Save the new names last only until the program ends.
        My.Settings.Save()
        MessageBox.Show("Setting Printer Tersimpan", "Printer", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub TestBesarBtn_Click(sender As Object, e As EventArgs) Handles TestBesarBtn.Click
        Dim Cetak As New cetak_class
        Cetak.Testing(PrinterBesarCmb.Text)
    End Sub

    Private Sub TestKecilBtn_Click(sender As Object, e As EventArgs) Handles TestKecilBtn.Click
        Dim Cetak As New cetak_class
        Cetak.Testing(PrinterKecilCmb.Text)
    End Sub

    Private Sub BatalBtn_Click(sender As Object, e As EventArgs) Handles BatalBtn.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class

' Shows the item master list (code, name, group and three stock columns) in a grid and asks for
' confirmation before the form closes. The button click fills the shared DBarang table on first
' use, binds it to the grid and then sizes the columns. On load, the location combo box is set
' from the company's store id and the report viewer is refreshed.
Imports MySql.Data.MySqlClient

Public Class ReportPeriodeForm
    Dim idLokasi As Integer
    Dim Mdata As New Mysql_class
    Dim DStok As New DataTable
    Dim DBarang As New DataTable
    Dim RecPosisi As Decimal = 0

    Sub ViewStok()

    End Sub

    Sub ViewBarang(Optional ByVal Kodebarang As String = "", Optional ByVal NamaBarang As String = "", Optional ByVal Kelompok As String = "")
        ' Only the rows are cleared, so the columns stay in place and the column check in
        ' PeriodeBtn_Click still counts them.
        DBarang.Rows.Clear()
        Dim mysql As String = "Select kodebrg As KodeBrg, namabrg As Nama, Kelompok, stok1 As Stok1, stok2 As Stok2, stok3 as Stok3 from masterbrg"
        Dim Dcom As New MySqlCommand
        Dcom.Connection = Mdata.MySqlKoneksi
        ' A group value alone does not add the filter. The three conditions are joined with OR:
        ' the name can match anywhere, while the code and the group match only as prefixes.
        If NamaBarang <> "" Or Kodebarang <> "" Then
            mysql = String.Format("{0} Where namabrg Like @nama or kodebrg Like @kode OR Kelompok Like @kelompok", mysql)
            Dcom.Parameters.AddWithValue("@nama", "%" & NamaBarang & "%")
            Dcom.Parameters.AddWithValue("@kode", Kodebarang & "%")
            Dcom.Parameters.AddWithValue("@kelompok", Kelompok & "%")
        End If
        Dcom.CommandText = mysql
        Dim DA As New MySqlDataAdapter(Dcom)
        DA.Fill(DBarang)

    End Sub

    Private Sub PeriodeBtn_Click(sender As Object, e As EventArgs) Handles PeriodeBtn.Click
        Me.Cursor = Cursors.WaitCursor
        ' The list is queried only once, and later clicks reuse the rows already loaded.
        If DBarang.Columns.Count = 0 Then ViewBarang()
        DataGridView1.DataSource = DBarang
        ' Columns 3 to 5 are the three stock columns, so DBarang is loaded first if it has no columns yet.
        For Xc = 3 To 5
            DataGridView1.Columns(Xc).DefaultCellStyle().Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView1.Columns(Xc).Width = 70
        Next

        DataGridView1.Columns(1).Width = 200
        DataGridView1.Columns(2).Width = 150
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub KartuStokForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The store id starts at one and the combo index starts at zero, so a store id of 2
        ' selects index 1.
        idLokasi = Mdata.Company.idToko - 1
        ComboBox1.SelectedIndex = idLokasi
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If MessageBox.Show("Tutup Form", "Konfirmsi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbYes Then
            Me.Dispose()
        End If
    End Sub

    Private Sub KartuStokForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If MessageBox.Show("Tutup Form", "Konfirmsi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbYes Then
            Me.Dispose()
        Else
            ' Answering No keeps the form open.
            e.Cancel = True
        End If
    End Sub
End Class

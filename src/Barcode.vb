' Lists products in a grid filtered by the text box, and loads the selected product into a report
' viewer using one of three label layouts picked by the radio buttons. The print button renders
' that report page by page into EMF files under the Temp folder and sends them to the printer
' named in settings, once per copy requested in jmlcetak. Export fills m_streams, RunPrint resets
' m_currentPageIndex before each Print, and PrintPage walks through the streams one page per call.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing

Public Class Barcode
    Dim idLokasi As Integer
    Dim Mdata As New Mysql_class
    Dim DStok As New DataTable
    Dim DBarang As New DataTable
    Dim RecPosisi As Decimal = 0
    Sub ViewStok(ByVal KodeBarang As String)
        Dim kon As New Mysql_class
        ' Clearing first, plus a new dataset on each call, keeps the report to the one product
        ' just looked up.
        DStok.Rows.Clear()
        Dim Cmd As New MySqlCommand
        Cmd.Connection = kon.MySqlKoneksi
        Cmd.CommandText = "Select a.kodebrg, a.namabrg ,a.hargajualp4 'hargajual' from masterbrg a 
                      where a.kodebrg=@kode"
        Cmd.Parameters.AddWithValue("@kode", KodeBarang)

        Dim DA As New MySqlDataAdapter(Cmd)
        DA.Fill(DStok)

        Dim ds As New raltetroDS
        ds.Tables("Barcode").Merge(DStok)

        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local

            ' The layout chosen here must match Export, which uses an 18mm page height for
            ' RadioButton1 or RadioButton3 and 32mm otherwise.
            If RadioButton1.Checked = True Then
                .LocalReport.ReportPath = Application.StartupPath & "\Report\Barcode_Kecil.rdlc"
            ElseIf RadioButton2.Checked = True Then
                .LocalReport.ReportPath = Application.StartupPath & "\Report\Barcode_Besar.rdlc"
            Else
                .LocalReport.ReportPath = Application.StartupPath & "\Report\Barcode_Kecilnobar.rdlc"
            End If

            .LocalReport.DataSources.Clear()
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables("Barcode")))
            .DocumentMapCollapsed = True
            .SetDisplayMode(DisplayMode.PrintLayout)
        End With

        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub ViewBarang(Optional ByVal Kodebarang As String = "", Optional ByVal NamaBarang As String = "", Optional ByVal Kelompok As String = "")
        DBarang.Rows.Clear()
        Dim Sql As String = "Select a.kodebrg, a.namabrg ,a.hargajualp4 'hargajual' from masterbrg a"
        Dim cmd As New MySqlCommand
        cmd.Connection = Mdata.MySqlKoneksi
        ' The name matches anywhere and the code matches only as a prefix: text "AB" finds code
        ' "AB12" and any name containing "AB". With both empty, every product is loaded.
        If NamaBarang <> "" Or Kodebarang <> "" Then
            Sql = String.Format("{0} Where namabrg Like CONCAT('%', @nama, '%') or kodebrg Like CONCAT(@kode, '%')", Sql)
            cmd.Parameters.AddWithValue("@nama", NamaBarang)
            cmd.Parameters.AddWithValue("@kode", Kodebarang)
        End If
        cmd.CommandText = Sql
        Dim DA As New MySqlDataAdapter(cmd)
        DA.Fill(DBarang)
    End Sub
    Private Sub Barcode_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ViewBarang()
        DataGridView1.DataSource = DBarang
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim x As Integer = DataGridView1.CurrentRow.Index
        ViewStok(DataGridView1.Rows(x).Cells(0).Value)
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        RunPrint()
    End Sub
#Region "Print"
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As System.IO.Stream
        ' The tick suffix gives each rendered page its own file name across repeated exports.
        Dim stream As System.IO.Stream = New System.IO.FileStream(Application.StartupPath & "\Temp\" + name + String.Format("_{0}", Now.Ticks) + "." + fileNameExtension, System.IO.FileMode.Create)
        m_streams.Add(stream)
        Return stream
    End Function
    Private Sub Export(ByVal report As LocalReport)
        Dim deviceInfo As String
        If RadioButton1.Checked = True Or RadioButton3.Checked = True Then
            deviceInfo =
                   "<DeviceInfo>" _
                    + "  <OutputFormat>EMF</OutputFormat>" _
                    + "  <PageWidth>96mm</PageWidth>" _
                    + "  <PageHeight>18mm</PageHeight>" _
                    + "  <MarginTop>0cm</MarginTop>" _
                    + "  <MarginLeft>0cm</MarginLeft>" _
                    + "  <MarginRight>0cm</MarginRight>" _
                    + "  <MarginBottom>0cm</MarginBottom>" _
                    + "</DeviceInfo>"
        Else
            deviceInfo =
                  "<DeviceInfo>" _
                   + "  <OutputFormat>EMF</OutputFormat>" _
                   + "  <PageWidth>96mm</PageWidth>" _
                   + "  <PageHeight>32mm</PageHeight>" _
                   + "  <MarginTop>0cm</MarginTop>" _
                   + "  <MarginLeft>0cm</MarginLeft>" _
                   + "  <MarginRight>0cm</MarginRight>" _
                   + "  <MarginBottom>0cm</MarginBottom>" _
                   + "</DeviceInfo>"
        End If

        Dim warnings() As Warning = Nothing
        ' A fresh list per export keeps pages from the previous copy out of this print.
        m_streams = New List(Of IO.Stream)
        ' Render calls CreateStream once per page, so m_streams ends up holding one stream per
        ' page in page order. The streams are rewound afterwards so Metafile reads each one from
        ' its start.
        report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)

        For Each stream As IO.Stream In m_streams
            stream.Position = 0
        Next

    End Sub
    ''' <summary>
    ''' Called by PrintDocument once per page, drawing the current EMF stream stretched to the full
    ''' page bounds.
    ''' </summary>
    Private Sub PrintPage(sender As Object, ev As PrintPageEventArgs)
        Using pageImage As New Imaging.Metafile(m_streams(m_currentPageIndex))

            ev.Graphics.DrawImage(pageImage, ev.PageBounds)
        End Using
        m_currentPageIndex += 1
        ' With two rendered pages, the first call moves the index from 0 to 1 and asks for another
        ' page; the second moves it to 2 and stops.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub
    Private Sub Print()

        If (m_streams Is Nothing) Or (m_streams.Count = 0) Then
            Return
        End If

        Dim printDoc As New PrintDocument()
        Try
            printDoc.PrinterSettings.PrinterName = My.Settings.printerbarcode
        Catch ex As NullReferenceException
            ' Mono throws for a name that no installed printer has; the name is kept, so IsValid below is false.
        End Try
        printDoc.DefaultPageSettings.Landscape = False
        ' An unknown printer name leaves the settings invalid, so nothing is printed and the name
        ' is shown to the user.
        If Not printDoc.PrinterSettings.IsValid Then
            Dim msg As String = String.Format("Can't find printer ""{0}"".", My.Settings.printerbarcode)
            MessageBox.Show(msg)
            Return
        End If

        AddHandler printDoc.PrintPage, AddressOf PrintPage

        printDoc.Print()
    End Sub
    Private Sub RunPrint()

        ' A count of 3 gives the loop 0 to 2, three copies; a count of 0 gives -1, so nothing
        ' prints.
        Dim tmpValue As Decimal = jmlcetak.Value - 1

        For i As Decimal = 0 To tmpValue
            Export(ReportViewer1.LocalReport)
            ' PrintPage advances this index, so it is reset before every copy.
            m_currentPageIndex = 0
            Print()
            ' Streams are closed after printing; the files stay in the Temp folder.
            For Each stream As IO.Stream In m_streams
                stream.Close()
            Next

        Next

    End Sub
#End Region
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' The same text is used as both the name pattern and the code prefix.
        ViewBarang(TextBox1.Text, TextBox1.Text, TextBox1.Text)
    End Sub
#Region "Report Code"
    ''' <summary>
    ''' State shared by Export, RunPrint and PrintPage during one print run.
    ''' </summary>
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of System.IO.Stream)

#End Region
End Class

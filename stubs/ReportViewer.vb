' Stand-in for Microsoft Report Viewer (Microsoft.Reporting.WinForms): the viewer shows, in a read-only grid, the
' data-source rows for the fields the .rdlc names; Render draws one plain text page per row as an EMF.
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.Xml

Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    ' Render reports none.
    Public Class Warning
    End Class

    Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As System.Text.Encoding,
                                                  mimeType As String, willSeek As Boolean) As Stream

    Public Class ReportDataSource
        Public Sub New(name As String, dataSourceValue As DataTable)
            Me.Name = name
            Value = dataSourceValue
        End Sub

        Public Property Name As String
        Public Property Value As DataTable
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New ReportDataSourceCollection

        ' The report's rows: one column per <Field> of the .rdlc's first DataSet, taken from the <DataField> column
        ' of the data source with that DataSet's name.
        Friend Function ReportTable() As DataTable
            Dim doc As New XmlDocument()
            Using s = File.OpenRead(ReportPath)
                doc.Load(s)
            End Using
            Dim table As New DataTable()
            Dim dataSets = doc.GetElementsByTagName("DataSet")
            If dataSets.Count = 0 Then Return table
            Dim dataSet = CType(dataSets(0), XmlElement)
            Dim source = DataSources.FirstOrDefault(
                Function(d) String.Equals(d.Name, dataSet.GetAttribute("Name"), StringComparison.OrdinalIgnoreCase))
            Dim rows As DataTable = If(source Is Nothing, Nothing, source.Value)

            Dim dataFields As New List(Of String)
            For Each field As XmlElement In dataSet.GetElementsByTagName("Field")
                Dim dataField = field("DataField")
                Dim column As String = If(dataField Is Nothing, Nothing, dataField.InnerText)
                If rows IsNot Nothing AndAlso column IsNot Nothing AndAlso rows.Columns.Contains(column) Then
                    table.Columns.Add(field.GetAttribute("Name"), rows.Columns(column).DataType)
                Else
                    column = Nothing
                    table.Columns.Add(field.GetAttribute("Name"), GetType(Object))
                End If
                dataFields.Add(column)
            Next
            If rows Is Nothing Then Return table

            For Each row As DataRow In rows.Rows
                If row.RowState = DataRowState.Deleted Then Continue For
                table.Rows.Add(dataFields.Select(Function(c) If(c Is Nothing, DBNull.Value, row(c))).ToArray())
            Next
            Return table
        End Function

        ' Any format gives EMF pages of the deviceInfo's PageWidth x PageHeight: one page per report row, its field
        ' values one line each. Each page goes into its own stream from createStream, left open at its end.
        Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback,
                          ByRef warnings As Warning())
            Dim info As New XmlDocument()
            info.LoadXml(deviceInfo)
            Dim width = Millimetres(info.SelectSingleNode("DeviceInfo/PageWidth"), 210)
            Dim height = Millimetres(info.SelectSingleNode("DeviceInfo/PageHeight"), 297)
            Dim name = Path.GetFileNameWithoutExtension(ReportPath.Split("\"c, "/"c).Last())

            Dim page = 0
            For Each row As DataRow In ReportTable().Rows
                page += 1
                Dim lines = row.ItemArray.Select(Function(v) Convert.ToString(v)).ToList()
                Dim emf As New EmfPage(width, height)
                Dim lineHeight = emf.Height / Math.Max(lines.Count, 1)
                Dim size = Math.Min(lineHeight * 0.8F, 50)
                For i = 0 To lines.Count - 1
                    emf.Text(lines(i), 20, i * lineHeight + (lineHeight - size) / 2, size, emf.Width - 40)
                Next
                Dim bytes = emf.ToArray()
                createStream(name & "_" & page, "emf", Nothing, "image/emf", False).Write(bytes, 0, bytes.Length)
            Next
            warnings = New Warning() {}
        End Sub

        ' "96mm", "1.5cm", "8.5in" as millimetres; the fallback when the element is absent.
        Private Shared Function Millimetres(node As XmlNode, fallback As Single) As Single
            If node Is Nothing Then Return fallback
            Dim text = node.InnerText.Trim().ToLowerInvariant()
            Dim unit = If(text.Length > 2, text.Substring(text.Length - 2), "")
            Dim factor As Single = 1
            Select Case unit
                Case "mm" : factor = 1
                Case "cm" : factor = 10
                Case "in" : factor = 25.4F
                Case Else : unit = ""
            End Select
            Return Single.Parse(text.Substring(0, text.Length - unit.Length), CultureInfo.InvariantCulture) * factor
        End Function
    End Class

    ' One page as an Enhanced Metafile in tenths of a millimetre. Mono's GDI+ plays back neither EMF text nor bitmap
    ' records, so text is written as its filled outline: one path of MoveTo/LineTo/CloseFigure records.
    Friend Class EmfPage
        Public ReadOnly Width As Integer
        Public ReadOnly Height As Integer
        Private ReadOnly body As New MemoryStream()
        Private ReadOnly writer As New BinaryWriter(body)
        Private records As Integer

        Public Sub New(widthMm As Single, heightMm As Single)
            Width = CInt(widthMm * 10)
            Height = CInt(heightMm * 10)
            Add(19, 1)            ' SETPOLYFILLMODE alternate, so letters keep their holes
            Add(39, 1, 0, 0, 0)   ' CREATEBRUSHINDIRECT #1: solid black
            Add(37, 1)            ' SELECTOBJECT #1
            Add(59)               ' BEGINPATH
        End Sub

        Private Sub Add(type As Integer, ParamArray values() As Integer)
            writer.Write(type)
            writer.Write(8 + 4 * values.Length)
            For Each v In values
                writer.Write(v)
            Next
            records += 1
        End Sub

        ' Text with its top-left at (x, y), squeezed sideways to fit maxWidth.
        Public Sub Text(s As String, x As Single, y As Single, size As Single, maxWidth As Single)
            Using outline As New GraphicsPath()
                outline.AddString(s, FontFamily.GenericSansSerif, FontStyle.Regular, size, New PointF(x, y),
                                  StringFormat.GenericTypographic)
                If outline.PointCount = 0 Then Return
                Dim right = outline.GetBounds().Right
                If right > x + maxWidth Then
                    Using squeeze As New Matrix()
                        squeeze.Translate(x, 0)
                        squeeze.Scale(maxWidth / (right - x), 1)
                        squeeze.Translate(-x, 0)
                        outline.Transform(squeeze)
                    End Using
                End If
                outline.Flatten()
                Dim points = outline.PathPoints
                Dim types = outline.PathTypes
                For i = 0 To points.Length - 1
                    If (types(i) And 7) = 0 Then
                        If i > 0 Then Add(61)                                     ' CLOSEFIGURE
                        Add(27, CInt(points(i).X), CInt(points(i).Y))             ' MOVETOEX
                    Else
                        Add(54, CInt(points(i).X), CInt(points(i).Y))             ' LINETO
                    End If
                Next
                Add(61)
            End Using
        End Sub

        Public Function ToArray() As Byte()
            Add(60)                                   ' ENDPATH
            Add(62, 0, 0, Width - 1, Height - 1)      ' FILLPATH
            Add(14, 0, 16, 20)                        ' EOF
            Dim file As New MemoryStream()
            Dim header As New BinaryWriter(file)
            header.Write(1)                           ' EMR_HEADER, 88 bytes
            header.Write(88)
            For Each v In {0, 0, Width - 1, Height - 1}           ' bounds, device units (0.1 mm)
                header.Write(v)
            Next
            For Each v In {0, 0, Width * 10, Height * 10}         ' frame, 0.01 mm
                header.Write(v)
            Next
            header.Write(&H464D4520)                  ' " EMF"
            header.Write(&H10000)
            header.Write(88 + CInt(body.Length))      ' total bytes
            header.Write(records + 1)
            header.Write(CShort(2))                   ' handles: the reserved one and the brush
            header.Write(CShort(0))
            For Each v In {0, 0, 0, 2540, 2540, 254, 254}         ' no description or palette; 10 device units a mm
                header.Write(v)
            Next
            body.WriteTo(file)
            Return file.ToArray()
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly grid As New DataGridView With {
            .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
        Private ReadOnly errorText As New Label With {.Dock = DockStyle.Top, .Height = 40, .Visible = False}

        Public Sub New()
            Controls.Add(grid)
            Controls.Add(errorText)
        End Sub

        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        Public Property DocumentMapCollapsed As Boolean

        ' The grid has one layout for both modes.
        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub

        Private refreshPending As Boolean

        Private Sub PendingRefresh()
            refreshPending = False
            If Not String.IsNullOrEmpty(LocalReport.ReportPath) Then RefreshReport()
        End Sub

        ' Shows the report's rows (see above for a refresh before a report is set). Like the real viewer it shows a processing
        ' error (e.g. a missing .rdlc) inside itself instead of throwing.
        Public Sub RefreshReport()
            If String.IsNullOrEmpty(LocalReport.ReportPath) Then
                ' Like the real viewer, which processes the report after the caller returns, a report set right after
                ' this call still shows (forms call RefreshReport in Load before they set the report).
                If IsHandleCreated AndAlso Not refreshPending Then
                    refreshPending = True
                    BeginInvoke(New Action(AddressOf PendingRefresh))
                End If
                Return
            End If
            Try
                grid.DataSource = LocalReport.ReportTable()
                grid.AutoResizeColumns()
                errorText.Visible = False
            Catch ex As Exception
                grid.DataSource = Nothing
                errorText.Text = ex.Message
                errorText.Visible = True
            End Try
        End Sub
    End Class

End Namespace

' Stand-in for Microsoft.Office.Interop.Excel: no Excel process; the workbooks are real .xlsx files
' read and written through ClosedXML, with only the members this program calls.
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    <ComVisible(True), ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As Workbooks
        ''' <summary>
        ''' Only stored: there is no Excel window, so setting it True shows nothing, whereas Excel
        ''' makes its window visible.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Friend Property ActiveWorkbook As Workbook

        ' The cells of the active workbook's active sheet: app.Cells(r, c) = v.
        Public ReadOnly Property Cells As Range
            Get
                Return ActiveWorkbook.ActiveSheet.Cells
            End Get
        End Property

        ''' <summary>
        ''' Quit drops every workbook without saving and without a prompt, even when DisplayAlerts
        ''' is True and a workbook has unsaved changes; Excel would ask whether to save them.
        ''' </summary>
        Public Sub Quit()
            For Each wb In Workbooks.Items
                wb.Book.Dispose()
            Next
            Workbooks.Items.Clear()
            ActiveWorkbook = Nothing
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly App As Application
        Friend ReadOnly Items As New List(Of Workbook)

        Friend Sub New(app As Application)
            Me.App = app
        End Sub

        Public Function Add() As Workbook
            Dim book As New XLWorkbook()
            book.Worksheets.Add("Sheet1")
            Return Track(New Workbook(book, Nothing))
        End Function

        Public Function Open(Filename As String) As Workbook
            Return Track(New Workbook(New XLWorkbook(Filename), Filename))
        End Function

        Private Function Track(wb As Workbook) As Workbook
            Items.Add(wb)
            App.ActiveWorkbook = wb
            Return wb
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Book As XLWorkbook
        Private Path As String
        ''' <summary>
        ''' Saved only turns True in Save, and writing cells never sets it back to False, unlike
        ''' Excel, which marks a workbook unsaved after any change.
        ''' </summary>
        Public Property Saved As Boolean
        Public ReadOnly Property Worksheets As Sheets

        Friend Sub New(book As XLWorkbook, path As String)
            Me.Book = book
            Me.Path = path
            Worksheets = New Sheets(Me)
        End Sub

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                ' This is always the first sheet of the workbook, whichever sheet was used last;
                ' Excel returns the sheet that is currently active.
                Return New Worksheet(Book.Worksheets.First())
            End Get
        End Property

        Public Sub Save()
            Book.SaveAs(Path)
            Saved = True
        End Sub

        Public Sub SaveAs(Filename As String)
            Path = Filename
            Save()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly Owner As Workbook

        Friend Sub New(owner As Workbook)
            Me.Owner = owner
        End Sub

        ' Worksheets(1) is the first sheet; a name also works.
        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then Return New Worksheet(Owner.Book.Worksheet(CStr(Index)))
                Return New Worksheet(Owner.Book.Worksheet(CInt(Index)))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Sheet As IXLWorksheet

        Friend Sub New(sheet As IXLWorksheet)
            Me.Sheet = sheet
        End Sub

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Sheet, Nothing)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Sheet, Nothing)
            End Get
        End Property
    End Class

    ' Either one cell or (Cell Is Nothing) the whole sheet.
    Public Class Range
        Private ReadOnly Sheet As IXLWorksheet
        Private ReadOnly Cell As IXLCell

        Friend Sub New(sheet As IXLWorksheet, cell As IXLCell)
            Me.Sheet = sheet
            Me.Cell = cell
        End Sub

        ' Cells(r, c) gives that cell's Range; Cells(r, c) = v writes its value.
        Default Public Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Return New Range(Sheet, Sheet.Cell(CInt(RowIndex), CInt(ColumnIndex)))
            End Get
            Set(value As Object)
                Write(Sheet.Cell(CInt(RowIndex), CInt(ColumnIndex)), value)
            End Set
        End Property

        ' Text comes back as String, numbers as Double, an empty cell as Nothing.
        Public Property Value(Optional RangeValueDataType As Object = Nothing) As Object
            Get
                Dim v = Cell.Value
                If v.IsBlank Then Return Nothing
                If v.IsNumber Then Return v.GetNumber()
                If v.IsBoolean Then Return v.GetBoolean()
                If v.IsDateTime Then Return v.GetDateTime()
                If v.IsTimeSpan Then Return v.GetTimeSpan().TotalDays
                Return v.ToString(CultureInfo.CurrentCulture)
            End Get
            Set(value As Object)
                Write(Cell, value)
            End Set
        End Property

        Public Function AutoFit() As Object
            Sheet.ColumnsUsed().AdjustToContents()
            Return True
        End Function

        ' As Excel takes a typed entry: a leading apostrophe keeps the rest as text, and a string
        ' that reads as a number (current culture) is stored as a number.
        Private Shared Sub Write(c As IXLCell, v As Object)
            If v Is Nothing OrElse IsDBNull(v) Then
                c.Value = Blank.Value
            ElseIf TypeOf v Is String Then
                Dim s = CStr(v)
                Dim d As Double
                If s.StartsWith("'") Then
                    c.Value = s.Substring(1)
                ElseIf Double.TryParse(s, NumberStyles.Float, CultureInfo.CurrentCulture, d) Then
                    c.Value = d
                Else
                    c.Value = s
                End If
            ElseIf TypeOf v Is Boolean Then
                c.Value = CBool(v)
            ElseIf TypeOf v Is Date Then
                c.Value = CDate(v)
            ElseIf IsNumeric(v) Then
                c.Value = Convert.ToDouble(v)
            Else
                c.Value = v.ToString()
            End If
        End Sub
    End Class

End Namespace

Imports MySql.Data.MySqlClient
Imports Syncfusion.Windows.Forms
Imports Syncfusion.Windows.Forms.Tools
Imports System.IO

Module GlobalFunction
    ''' <summary>
    ''' Hold the signed-in user's name, access level and shop ID for the whole program; nothing in
    ''' this module assigns them.
    ''' </summary>
    Public LoginName As String
    Public HakAkses As String
    Public IDToko As Integer

    Public Const ESC_CHAR As String = Chr(27)
    Public Const BOLD_S As String = ESC_CHAR & "E"
    Public Const BOLD_C As String = ESC_CHAR & "F"
    Public Const ITALIC_S As String = ESC_CHAR & "4"
    Public Const ITALIC_C As String = ESC_CHAR & "5"
    Public Const UNDER_L_S As String = ESC_CHAR & "-1"
    Public Const UNDER_L_C As String = ESC_CHAR & "-0"
    ''' <summary>
    ''' The DRAFT_ strings share one layout and differ only in the letter after the third ESC, the
    ''' byte after ESC W, and the byte that follows it.
    ''' </summary>
    Public Const DRAFT_5 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "P" & ESC_CHAR & "W" & Chr(1) & Chr(18) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_6 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "M" & ESC_CHAR & "W" & Chr(1) & Chr(18) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_10 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "P" & ESC_CHAR & "W" & Chr(0) & Chr(18) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_12 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "M" & ESC_CHAR & "W" & Chr(0) & Chr(18) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_15 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "g" & ESC_CHAR & "W" & Chr(0) & Chr(18) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_17 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "P" & ESC_CHAR & "W" & Chr(0) & Chr(15) & ESC_CHAR & "$ " & Chr(1)
    Public Const DRAFT_20 As String = ESC_CHAR & "p" & Chr(0) & ESC_CHAR & "x" & Chr(0) & ESC_CHAR & "M" & ESC_CHAR & "W" & Chr(0) & Chr(15) & ESC_CHAR & "$ " & Chr(1)

    ''' <summary>
    ''' An empty setting falls back to the built-in value. Module fields initialise in declaration
    ''' order, so these and Server must stay above varConString, whose initialiser reads them.
    ''' </summary>
    Public Database As String = If(My.Settings.Database <> "", My.Settings.Database, "raltetrodb")
    Public User As String = If(My.Settings.user <> "", My.Settings.user, "raltetro")
    Public Password As String = If(My.Settings.password <> "", My.Settings.password, "YOUR_DB_PASSWORD")

    ''' <summary>
    ''' Server has no fallback; when it is empty, the builder keeps its own default host.
    ''' </summary>
    Public Server As String = My.Settings.Server
    ''' <summary>
    ''' Computed once when the module is first used. Later changes to the fields above only take
    ''' effect where GetConnectionString is called again, as BackupAll does.
    ''' </summary>
    Public varConString As String = GetConnectionString()
    'MySQL Builder 
    Function GetConnectionString() As String
        ' Builds the string from the module fields, with a fixed port of 3306, utf8 text and zero
        ' dates allowed.
        Dim builder As MySqlConnectionStringBuilder = New MySqlConnectionStringBuilder
        'For MySQL
        If Server <> "" Then builder.Server = Server
        builder.Database = Database
        builder.UserID = User
        builder.Password = Password
        builder.Port = 3306
        builder.CharacterSet = "utf8"
        builder.AllowZeroDateTime = True
        builder.SslMode = Nothing

        builder.AllowPublicKeyRetrieval = True
        Return builder.ConnectionString()
    End Function
    'Tanggal Programming. 
    Function FirstDayOfMonth(ByVal sourceDate As DateTime) As DateTime
        ' The time of day is dropped, so any moment in a month maps to midnight on day 1.
        Dim Tgl As New DateTime(sourceDate.Year, sourceDate.Month, 1)
        Return Tgl
    End Function
    Function LastDayOfMonth(ByVal sourceDate As DateTime) As DateTime
        Dim tgl As New DateTime(sourceDate.Year, sourceDate.Month, 1)

        ' Day 1 of the next month minus one day gives the last day at midnight: 31 for a 31-day
        ' month, 29 for February in a leap year.
        Return tgl.AddMonths(1).AddDays(-1)
    End Function
    Function StartPath() As String
        Return Application.StartupPath
    End Function

    ''' <summary>
    ''' Exports the whole database to a timestamped .sql file in the folder set in
    ''' My.Settings.backup. It stops with a warning when no folder is set.
    ''' </summary>
    Sub BackupAll()
        Dim backupFolder = My.Settings.backup
        If backupFolder = "" Then
            MessageBox.Show("Folder Backup Belum Di Setting", "Set Folder backup", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        ' "yyy" prints the year with at least three digits, so a four-digit year prints in full.
        ' Two backups made within the same minute get the same name.
        Dim backupFileName = backupFolder & "\" & Application.ProductName & "_" & Now.ToString("dd-MM-yyy_HH-mm") & ".sql"
        varConString = GetConnectionString()
        Dim myconn As New MySqlConnection
        myconn.ConnectionString = varConString
        ' Open sits outside the Try, so a failed open throws before any export. The success
        ' message is only reached when the export did not throw.
        myconn.Open()
        Try
            Dim myCmd As New MySqlCommand
            myCmd.Connection = myconn
            'We're using MySqlBackup.Net library here for running the backup.
            Dim mb As New MySqlBackup(myCmd)
            'Save it as file.
            mb.ExportToFile(backupFileName)
        Finally
            myconn.Close()
        End Try
        MessageBox.Show("Database Telah Berhasil Di Backup", "Backup Berhasil", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Function CurrToNum(ByVal Currency As String) As String
        ' Empty input returns "" instead of reaching CDbl, which would throw on it.
        If Currency.Length = 0 Then Return ""
        ' CDbl parses the text under the current culture, and CStr writes the number back without
        ' grouping. Under comma grouping, "1,500" becomes "1500". Text that is not a number
        ' throws.
        Return CStr(CDbl(Format(Currency, "")))
    End Function

    Public Sub doEnter(ByVal keyascii As Integer)
        ' Key code 13 is Enter. Turning it into a Tab moves focus to the next control in tab
        ' order.
        If keyascii = 13 Then SendKeys.Send("{TAB}")
    End Sub
    Public Function NumToCurr(ByVal Number As String) As String
        If Number.Length > 0 Then
            ' Rounds to no decimals, keeps a leading zero and groups digits. Under comma grouping,
            ' "1234.6" gives "1,235".
            Return FormatNumber(Number, 0, TriState.True, TriState.UseDefault, TriState.True)
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Writes the table to a new workbook through late-bound COM automation of Excel, saves it to
    ''' FileName and shows Excel to the user. A table with no columns or no rows does nothing.
    ''' </summary>
    Public Sub EToExcel(ByVal DGV As DataTable, ByVal FileName As String)
        If DGV.Columns.Count = 0 Or DGV.Rows.Count = 0 Then
            Exit Sub
        Else

            Dim oExcel As Object
            Dim oBook As Object
            Dim oSheet As Object

            'Start a new workbook in Excel.
            oExcel = CreateObject("Excel.Application")
            oBook = oExcel.Workbooks.Add

            'Add data to cells of the first worksheet in the new workbook.
            oSheet = oBook.ActiveSheet


            'Add Column Header    
            Dim Columns As Integer = 0
            Dim Rows As Integer = 0
            For Each Column As DataColumn In DGV.Columns
                Columns += 1
                ' Headers fill row 1, so data rows start at row 2, hence Rows + 1 below.
                oExcel.Cells(1, Columns) = Column.ColumnName
            Next

            'Add Rows
            For Each Row As DataRow In DGV.Rows
                Rows += 1
                Columns = 0
                For Each Column As DataColumn In DGV.Columns
                    Columns += 1
                    If Columns = 1 Then
                        ' The leading apostrophe makes Excel store the first column as text, so
                        ' values such as codes with leading zeros are kept as typed.
                        oExcel.Cells(Rows + 1, Columns) = "'" + Row(Column.ColumnName).ToString()
                    Else
                        oExcel.Cells(Rows + 1, Columns) = Row(Column.ColumnName).ToString()
                    End If
                Next
            Next
            'Resize Columns to fit contents
            oSheet.Columns.AutoFit()

            Dim L1 = FileName
            'Determine if file is locked
            Dim bResult As Boolean
            bResult = False

            Try
                ' File.OpenWrite creates the file when it does not exist. The empty file this
                ' leaves is removed by the delete below, before SaveAs.
                Dim stream As FileStream = File.OpenWrite(L1)
                stream.Close()
            Catch ex As Exception
                'we couldn't open it
                bResult = True
            End Try
            ' A file that cannot be opened for writing, such as one another program holds open, is
            ' left as it is.
            If bResult Then
                oExcel.Quit()
                MessageBox.Show(String.Format("File {0} Tidak Bisa Ditulis", L1), "Ekspor Data", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If File.Exists(L1) Then File.Delete(L1)

            oBook.SaveAs(L1)
            ' The saved file is reopened and Excel made visible, so the user sees the result.
            oExcel.Workbooks.Open(L1)

            oExcel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected rows and renumbers the first column from 1. With five rows and rows 2
    ''' and 4 selected, the three left are numbered 1, 2, 3.
    ''' </summary>
    Public Sub DGVHelperRemove(ByVal dgv As DataGridView)
        ' The selection is copied to an array first, so removing rows does not change the
        ' collection being looped over.
        Dim rows = dgv.SelectedRows().OfType(Of DataGridViewRow)().ToArray()
        For Each row In rows
            dgv.Rows().Remove(row)
        Next
        dgv.ClearSelection()
        If (dgv.RowCount > 0) Then
            For i As Integer = 0 To dgv.RowCount - 1
                dgv.Rows(i).Cells(0).Value = i + 1
            Next i
        End If
    End Sub

End Module

' Stand-in for MySqlBackup.NET: a plain SQL dump of the connection's database (SHOW CREATE TABLE
' plus INSERTs) and its restore through MySqlScript, over MySql.Data.
Imports System.Globalization
Imports System.Text

Namespace MySql.Data.MySqlClient

    Public Class MySqlBackup
        Private ReadOnly Command As MySqlCommand

        Public Sub New(cmd As MySqlCommand)
            Command = cmd
        End Sub

        Private Function Conn() As MySqlConnection
            Return Command.Connection
        End Function

        Public Sub ExportToFile(path As String)
            Dim tables As New List(Of String)
            ' Only base tables and their rows go into the dump; MySqlBackup.NET by default also
            ' writes views, stored routines, triggers and events.
            Using c As New MySqlCommand("SHOW FULL TABLES WHERE Table_type = 'BASE TABLE'", Conn())
                Using r = c.ExecuteReader()
                    While r.Read()
                        tables.Add(r.GetString(0))
                    End While
                End Using
            End Using

            Using w As New StreamWriter(path, False, New UTF8Encoding(False))
                w.WriteLine("SET FOREIGN_KEY_CHECKS=0;")
                w.WriteLine("SET SQL_MODE='NO_AUTO_VALUE_ON_ZERO';")
                For Each t In tables
                    w.WriteLine()
                    w.WriteLine("DROP TABLE IF EXISTS " & Quote(t) & ";")
                    Using c As New MySqlCommand("SHOW CREATE TABLE " & Quote(t), Conn())
                        Using r = c.ExecuteReader()
                            r.Read()
                            w.WriteLine(r.GetString(1) & ";")
                        End Using
                    End Using
                    WriteRows(w, t)
                Next
                w.WriteLine()
                w.WriteLine("SET FOREIGN_KEY_CHECKS=1;")
            End Using
        End Sub

        ' Rows go out as multi-row INSERTs of about half a megabyte each.
        Private Sub WriteRows(w As StreamWriter, table As String)
            Using c As New MySqlCommand("SELECT * FROM " & Quote(table), Conn())
                Using r = c.ExecuteReader()
                    Dim head As New StringBuilder("INSERT INTO " & Quote(table) & " (")
                    For i = 0 To r.FieldCount - 1
                        If i > 0 Then head.Append(",")
                        head.Append(Quote(r.GetName(i)))
                    Next
                    head.Append(") VALUES")
                    Dim sb As New StringBuilder
                    While r.Read()
                        sb.Append(If(sb.Length = 0, head.ToString() & vbLf, "," & vbLf)).Append("(")
                        For i = 0 To r.FieldCount - 1
                            If i > 0 Then sb.Append(",")
                            sb.Append(SqlValue(r, i))
                        Next
                        sb.Append(")")
                        If sb.Length > 500000 Then
                            w.WriteLine(sb.ToString() & ";")
                            sb.Clear()
                        End If
                    End While
                    If sb.Length > 0 Then w.WriteLine(sb.ToString() & ";")
                End Using
            End Using
        End Sub

        Private Shared Function SqlValue(r As MySqlDataReader, i As Integer) As String
            If r.IsDBNull(i) Then Return "NULL"
            Dim typeName = r.GetDataTypeName(i).ToUpperInvariant()
            If typeName = "DATE" OrElse typeName = "DATETIME" OrElse typeName = "TIMESTAMP" Then
                ' Read as MySqlDateTime so zero dates come out as they are stored.
                Dim d = r.GetMySqlDateTime(i)
                Dim s = String.Format("{0:0000}-{1:00}-{2:00}", d.Year, d.Month, d.Day)
                If typeName <> "DATE" Then
                    s &= String.Format(" {0:00}:{1:00}:{2:00}", d.Hour, d.Minute, d.Second)
                    If d.Microsecond <> 0 Then s &= "." & d.Microsecond.ToString("000000")
                End If
                Return "'" & s & "'"
            End If
            Dim v = r.GetValue(i)
            Select Case True
                Case TypeOf v Is Byte()
                    Dim b = DirectCast(v, Byte())
                    If b.Length = 0 Then Return "''"
                    Return "0x" & BitConverter.ToString(b).Replace("-", "")
                Case TypeOf v Is Boolean
                    Return If(DirectCast(v, Boolean), "1", "0")
                Case TypeOf v Is Double
                    Return DirectCast(v, Double).ToString("R", CultureInfo.InvariantCulture)
                Case TypeOf v Is Single
                    Return DirectCast(v, Single).ToString("R", CultureInfo.InvariantCulture)
                Case TypeOf v Is Decimal, TypeOf v Is SByte, TypeOf v Is Byte, TypeOf v Is Short, TypeOf v Is UShort,
                     TypeOf v Is Integer, TypeOf v Is UInteger, TypeOf v Is Long, TypeOf v Is ULong
                    Return Convert.ToString(v, CultureInfo.InvariantCulture)
                Case TypeOf v Is TimeSpan
                    Dim ts = DirectCast(v, TimeSpan)
                    Dim a = ts.Duration()
                    Return String.Format("'{0}{1}:{2:00}:{3:00}'", If(ts < TimeSpan.Zero, "-", ""), Math.Floor(a.TotalHours), a.Minutes, a.Seconds)
                Case Else
                    Return "'" & MySqlHelper.EscapeString(Convert.ToString(v, CultureInfo.InvariantCulture)) & "'"
            End Select
        End Function

        Private Shared Function Quote(name As String) As String
            Return "`" & name.Replace("`", "``") & "`"
        End Function

        ' Runs the dump's statements on the open connection; the session's settings are put back after.
        Public Sub ImportFromFile(path As String)
            Dim mode As String, fk As String
            Using c As New MySqlCommand("SELECT @@SESSION.sql_mode, @@SESSION.foreign_key_checks", Conn())
                Using r = c.ExecuteReader()
                    r.Read()
                    mode = r.GetString(0)
                    fk = Convert.ToString(r.GetValue(1), CultureInfo.InvariantCulture)
                End Using
            End Using
            Try
                Dim script As New MySqlScript(Conn(), File.ReadAllText(path, Encoding.UTF8))
                script.Execute()
            Finally
                Using c As New MySqlCommand("SET SESSION sql_mode='" & MySqlHelper.EscapeString(mode) & "', SESSION foreign_key_checks=" & fk, Conn())
                    c.ExecuteNonQuery()
                End Using
            End Try
        End Sub
    End Class

End Namespace

Imports MySql.Data.MySqlClient
Public Class InfoMutasiC
    Public Async Function GetMutasi(tgl1 As Date, tgl2 As Date) As Task(Of DataTable)
        ' Sort by waktu, not tanggal, since dd-mm-yyyy text would misorder dates.
        Dim qry As String = "SELECT idsync, filename,date_format(waktu,'%d-%m-%Y') tanggal, status
               FROM sync_mutasi where waktu BETWEEN @tgl1 and @tgl2 order by waktu"
        Dim tbl = New DataTable
        ' Time of day in both dates is ignored; range runs from 00:00 on tgl1 through the end of
        ' tgl2, inclusive.
        Dim mprm() As MySqlParameter = New MySqlParameter() _
        {
        New MySqlParameter("tgl1", tgl1.ToString("yyyy-MM-dd 00:00")),
            New MySqlParameter("tgl2", tgl2.ToString("yyyy-MM-dd 23:59:59"))
        }
        tbl.Load(Await MySqlHelper.ExecuteReaderAsync(varConString, qry, mprm))
        Return tbl
    End Function
End Class

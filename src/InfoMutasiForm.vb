Imports MySql.Data.MySqlClient
Public Class InfoMutasiForm
    Private Sub InfoMutasiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TampilData()
    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        TampilData()
    End Sub

    ''' <summary>
    ''' The transfer notes made here (kind 4: to another store and between warehouses) with their
    ''' lines, between the two dates.
    ''' </summary>
    Private Sub TampilData()
        ' The inner join keeps only notes that have at least one line, and each line becomes its
        ' own row, so a note with three lines shows three times with its header columns repeated.
        ' The left join keeps lines whose item code is missing from masterbrg, with an empty name.
        Dim qry As String = "SELECT nota.kunci, nota.tgl, nota.userid, nota.lokasi, detailnota.kodebrg, masterbrg.namabrg,
                  detailnota.qty, detailnota.s_lokasi, detailnota.s_value
                FROM nota
                  INNER JOIN detailnota ON nota.kunci = detailnota.kunci
                  LEFT JOIN masterbrg ON masterbrg.kodebrg = detailnota.kodebrg
                WHERE nota.kodetransaksi = 4 AND nota.tgl BETWEEN @tgl1 AND @tgl2
                ORDER BY nota.tgl, nota.kunci, detailnota.nourut"
        Dim tbl As New DataTable
        ' The bounds are sent as strings that stretch the chosen dates to whole days, so a note at
        ' 23:59:59 on the end date falls inside BETWEEN. An end date before the start date gives
        ' no rows.
        tbl.Load(MySqlHelper.ExecuteReader(varConString, qry,
                                           New MySqlParameter("tgl1", AwalDT.Value.ToString("yyyy-MM-dd 00:00:00")),
                                           New MySqlParameter("tgl2", AkhirDT.Value.ToString("yyyy-MM-dd 23:59:59"))))
        DGV.DataSource = tbl
    End Sub

    ''' <summary>
    ''' Disposing on close makes the next open of the default instance build a fresh form.
    ''' </summary>
    Private Sub InfoMutasiForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class

' Loads product master data, per-location stock and the ten newest sync records from MySQL into
' DataTables that callers read through properties. Each load method refills its table, so a
' property shows the last load. Folder returns one shared path that LihatFolder and MutasiFolder
' both overwrite, and PrepareUploadMaster runs LihatFolder(4) itself.
Imports System.IO
Imports MySql.Data.MySqlClient

Public Class UploadClass
    Inherits Mysql_class

    Private UploadMaster As New DataTable

    Private HistoryMaster As New DataTable
    Public Property UploadStok As New DataTable
    Private MutasiTable As New DataTable
    ''' <summary>
    ''' Stays Nothing until LihatFolder or MutasiFolder runs.
    ''' </summary>
    Private XFolder As String

    Public ReadOnly Property UploadBarang As DataTable
        Get
            Return UploadMaster
        End Get
    End Property

    Public ReadOnly Property DataSyncMaster As DataTable
        Get
            Return HistoryMaster
        End Get
    End Property

    Public ReadOnly Property DataSyncMutassi As DataTable
        Get
            Return MutasiTable
        End Get
    End Property

    Public Sub DataMutasi()
        MutasiTable.Rows.Clear()
        Dim cmd As New MySqlCommand With {
            .Connection = MySqlKoneksi,
            .CommandText = "select idsync as 'Id',filename as Filename,waktu as Waktu, status as Status from sync_mutasi order by waktu DESC limit 10"
        }
        Dim da As New MySqlDataAdapter(cmd)

        ' Only rows are cleared, not columns, which works because the select list never changes.
        da.Fill(MutasiTable)

    End Sub

    Public Sub DataHistoryMaster()
        Try
            HistoryMaster.Rows.Clear()
            Dim cmd As New MySqlCommand With {
                .Connection = MySqlKoneksi,
                .CommandText = "select idsync as 'Id',filename as Filename,waktu as Waktu, status as Status from sync_newdata order by waktu DESC limit 10"
            }
            Dim da As New MySqlDataAdapter(cmd)
            da.Fill(HistoryMaster)
        Catch ex As Exception
            ' Errors are shown in a message box instead of reaching the caller, unlike DataMutasi.
            MsgBox(ex.Message)
        End Try
    End Sub

    Public ReadOnly Property Folder As String
        Get
            Return XFolder
        End Get
    End Property


    Public Sub PrepareUploadMaster()

        Dim sqlcmd As New MySqlCommand With {
            .Connection = MySqlKoneksi,
            .CommandText = "select kodebrg,namabrg,hargajualp1,hargajualp2,hargajual,hargajualp4,kelompok,
        satuan,nobrg,hargabeli from masterbrg"
        }
        Dim da As New MySqlDataAdapter(sqlcmd)
        UploadMaster.Rows.Clear()
        da.Fill(UploadMaster)
        LihatFolder(4)
    End Sub

    Public Sub PrepareUploadStok(idTo As Integer)
        Dim sqlcmd As New MySqlCommand With {
            .Connection = MySqlKoneksi,
            .CommandText = $"select kodebrg,namabrg,stok{idTo} from masterbrg"
        }
        Dim da As New MySqlDataAdapter(sqlcmd)
        ' Reset drops columns as well as rows because the stock column name depends on idTo: idTo
        ' 2 gives a stok2 column, and a later call with 3 gives stok3 instead.
        UploadStok.Reset()
        da.Fill(UploadStok)
    End Sub


    Public Sub LihatFolder(idTo As Integer)
        ' The path from the first matching row becomes the folder.
        XFolder = MySqlHelper.ExecuteScalar(MySqlKoneksi, $"select path from folder_drive where idtujuan='{idTo}'")
    End Sub

    Public Sub MutasiFolder()
        XFolder = MySqlHelper.ExecuteScalar(MySqlKoneksi, "select path from folder_drive where Folder='Mutasi'")
    End Sub

End Class

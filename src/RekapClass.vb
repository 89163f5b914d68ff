' Sums two per-period cash totals over the inherited MySqlKoneksi connection: tagihan of nota rows
' with kodetransaksi 1, and cashier expenses. Each Sub caches its sum in a field that the matching
' property returns, so call the Sub before reading the property.
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types
Public Class RekapClass
    Inherits Mysql_class
    Private TotalPengeluaranPerperiode As Decimal
    Private TotalTransaksiPerPeriode As Decimal
    Public Sub TotalPerPeriode(ByVal Periode As Decimal)
        Dim CMD As New MySqlCommand
        With CMD
            .CommandText = "Select SUM(tagihan) as TotalTransaksi From nota Where noperiode=@periode and kodetransaksi=1"
            .Parameters.AddWithValue("@periode", Periode)
            .Connection = MySqlKoneksi
            ' SUM yields NULL when no row matches, which becomes 0. Otherwise the query runs a
            ' second time to supply the value.
            TotalTransaksiPerPeriode = If(IsDBNull(.ExecuteScalar), 0, .ExecuteScalar())
        End With

    End Sub
    Public Sub TotalKeluarPerPeriode(ByVal Periode As Decimal)
        Dim CMD As New MySqlCommand
        With CMD
            ' This filters on the period only, so every expense row in that period counts.
            .CommandText = "Select SUM(jumlah) as TotalTransaksi From pengeluarankasir Where noperiode=@periode"
            .Parameters.AddWithValue("@periode", Periode)
            .Connection = MySqlKoneksi
            TotalPengeluaranPerperiode = If(IsDBNull(.ExecuteScalar), 0, .ExecuteScalar())
        End With

    End Sub
    ''' <summary>
    ''' Holds the sum from the last TotalKeluarPerPeriode call, or 0 before any call. The setter
    ''' overrides it.
    ''' </summary>
    Public Property FTotalPengeluaranPerPeriode() As Decimal
        Get
            Return TotalPengeluaranPerperiode
        End Get
        Set(ByVal value As Decimal)
            TotalPengeluaranPerperiode = value
        End Set
    End Property
    Public Property FTotalTransaksiPerPeriode() As Decimal
        Get
            Return TotalTransaksiPerPeriode
        End Get
        Set(ByVal value As Decimal)
            TotalTransaksiPerPeriode = value
        End Set
    End Property
End Class

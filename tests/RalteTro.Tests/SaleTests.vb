Imports System.Reflection

Public Class SaleTests
    Inherits DbTest

    Shared ReadOnly Forms As RalteTro.My.MyProject.MyForms = RalteTro.My.MyProject.Forms

    ' Two items of this class: SALEA retail 5,000 with 10 % discount, SALEB retail 4,000; stock 50 and 30.
    Shared Sub Items()
        Db.Exec("delete from masterbrg where kodebrg in ('SALEA','SALEB'); delete from kartustok1 where kodebrg in ('SALEA','SALEB');
                 delete from detailnota where kodebrg in ('SALEA','SALEB')")
        Db.Exec("insert into masterbrg (kodebrg,namabrg,kelompok,satuan,stok1,hargabeli,hargajual,hargajualp1,hargajualp2,hargajualp4,diskon1) values
                 ('SALEA','Sabun Uji','SABUN','PCS',50,3000,4000,4500,4300,5000,10),('SALEB','Teh Uji','MINUMAN','BTL',30,2500,3200,3600,3400,4000,0)")
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Temp"))
    End Sub

    Shared Sub Key(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Opens the default sales screen on period 77 with the items typed in by code and quantity.
    Shared Function Sale(ParamArray lines As Object()) As JualForm
        Dim j = Forms.JualForm
        j.PeriodeBtn.Text = "77"
        j.UserPeriodeBtn.Text = "KASIR1"
        j.Show()
        j.CustomerNotaTXT.Text = "Pelanggan Uji"
        For i = 0 To lines.Length - 1 Step 2
            j.KodeBarangTXT.Text = lines(i)
            Key(j.KodeBarangTXT, Keys.Enter)
            j.QtyTxt.DoubleValue = lines(i + 1)
            Key(j.QtyTxt, Keys.Enter)
        Next
        Return j
    End Function

    Shared Function Pay(j As JualForm, cash As String) As List(Of String)
        Return Ui.Run(Sub() j.PembayaranBtn.PerformClick(),
                      Sub(f)
                          Dim p = TryCast(f, PembayaranForm)
                          If p Is Nothing Then Return
                          p.BayarTxt.Text = cash
                          p.SimpanBtn.PerformClick()
                      End Sub)
    End Function

    Shared Function Receipt(key As String) As String
        Dim folder = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "spool", "PDF")
        Return IO.Directory.GetFiles(folder).Select(Function(f) IO.File.ReadAllText(f)).LastOrDefault(Function(t) t.Contains(key))
    End Function

    <Fact>
    Sub PayingSavesNoteLinesStockAndCardAndPrintsTheSlip()
        Items()
        Dim j = Sale("SALEA", 2, "SALEB", 3)
        j.BiayaKirimTxt.Text = "2000"
        j.PotonganTxt.Text = "1000"
        Dim key = j.NomerNotaTxt.Text
        Assert.Equal(22000D, j.TotalTxt.DecimalValue)
        Pay(j, "50000")

        Assert.Equal("22000.00|77|KASIR1|Pelanggan Uji", CStr(Db.Scalar($"select concat(tagihan,'|',noperiode,'|',userid,'|',customer) from nota where kunci='{key}' and kodetransaksi=1")))
        Assert.Equal("SALEA 2 9000|SALEB 3 12000", CStr(Db.Scalar($"select group_concat(concat(kodebrg,' ',qty,' ',round(jumlah)) order by nourut separator '|') from detailnota where kunci='{key}'")))
        Assert.Equal("48|27", CStr(Db.Scalar("select group_concat(stok1 order by kodebrg separator '|') from masterbrg where kodebrg in ('SALEA','SALEB')")))
        Assert.Equal("SALEA 2 48|SALEB 3 27", CStr(Db.Scalar($"select group_concat(concat(kodebrg,' ',keluar,' ',saldo) order by kodebrg separator '|') from kartustok1 where noreferensi='{key}'")))
        Dim slip = Receipt(key)
        Assert.NotNull(slip)
        Assert.Contains("Sabun Uji", slip)
        Assert.Contains("Teh Uji", slip)
        Assert.Contains("22,000", slip)
        Assert.Contains("28,000", slip)
        Assert.NotEqual(key, j.NomerNotaTxt.Text)
        Assert.Equal(0, j.DGV.RowCount)
        j.Dispose()
    End Sub
End Class

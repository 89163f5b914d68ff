Public Class LoginTests
    Inherits DbTest

    <Fact>
    Sub SeededCashierLogsIn_WrongPasswordLeavesLoginNameUnset()
        LoginName = Nothing
        Dim f As New Login_Form
        f.Show()
        f.Username_text.Text = "KASIR1"
        f.Password_text.Text = "salah"
        Dim said = Ui.Run(Sub() f.simpan_btn.PerformClick())
        Assert.Null(LoginName)
        Assert.Contains(said, Function(s) s.StartsWith("Gagal Login"))

        f.Password_text.Text = "kasir1"
        f.simpan_btn.PerformClick()
        Assert.Equal("KASIR1", LoginName)
        Assert.True(f.IsDisposed)
        Assert.Equal("KASIR1", RalteTro.My.MyProject.Forms.MDI.UserAktif.Text)
    End Sub
End Class

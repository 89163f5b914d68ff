''' <summary>
''' Exercises the login against the seeded cashier. A wrong password leaves the shared LoginName
''' unset and shows a "Gagal Login" box; the right one sets it, disposes the form and shows the user
''' on the main window. The second test shows MDI, answers the login window it raises from the
''' Ui.Run callback, checks Enter in the search box, then closes MDI with Yes.
''' </summary>
Public Class LoginTests
    Inherits DbTest

    <Fact>
    Sub SeededCashierLogsIn_WrongPasswordLeavesLoginNameUnset()
        ' LoginName is shared by the whole process, so it is cleared first for the Null check
        ' below to prove anything.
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

    ' In the main window, after the login, Enter in the item search box moves to the item grid.
    <Fact>
    Sub MainWindow_EnterInTheSearchBoxMovesToTheItemGrid()
        Dim m As New MDI
        Ui.Run(Sub() m.Show(),
               Sub(w)
                   Dim l = TryCast(w, Login_Form)
                   If l Is Nothing Then Return
                   l.Username_text.Text = "KASIR1"
                   l.Password_text.Text = "kasir1"
                   ' The click is queued rather than made here, so it runs after this callback has
                   ' returned.
                   l.BeginInvoke(New MethodInvoker(AddressOf l.simpan_btn.PerformClick))
               End Sub)
        m.TextBox1.Focus()
        SaleTests.Key(m.TextBox1, Keys.Enter)
        Assert.Same(m.DGFilter, m.ActiveControl)
        Ui.Run(Sub() m.Close(), answer:=DialogResult.Yes)
        Assert.True(m.IsDisposed)
    End Sub
End Class

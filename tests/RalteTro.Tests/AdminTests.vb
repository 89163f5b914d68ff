Imports System.IO
Imports System.Reflection

''' <summary>
''' Administration: users, the BOS gate, one's own password, backup and restore, the Excel price
''' export and import, the update check and Logout Kasir. Rows made here use the codes I9T*.
''' </summary>
Public Class AdminTests
    Inherits DbTest

    ''' <summary>
    ''' Runs a step as a user would, answering every message box with Yes (or its only button) and
    ''' typing fileName into each file dialog; returns the "caption: text" of the message boxes.
    ''' </summary>
    Private Shared Function Answer(action As Action, Optional fileName As String = Nothing) As List(Of String)
        ' seen collects each message box as "caption: text" in the order the timer meets them;
        ' done stops a form that is still open after its button was clicked from being answered a
        ' second time.
        Dim seen As New List(Of String)
        Dim done As New HashSet(Of Form)
        ' A Windows Forms timer ticks on the UI thread, so while action sits in a modal dialog's
        ' message loop the ticks still run and can answer the boxes and dialogs it opens.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                ' ToList takes a snapshot, because clicking or closing a form inside the loop
                ' changes OpenForms while it is being walked.
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not f.Visible OrElse done.Contains(f) Then Continue For
                    ' All walks the whole control tree, so buttons nested in panels or tables are
                    ' found too.
                    Dim buttons = All(f).OfType(Of Button).ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        ' The box text is held in a private field and is read by reflection; if no
                        ' such field exists, the null-conditional leaves nothing after the colon.
                        Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        seen.Add(f.Text & ": " & CStr(text?.GetValue(f)))
                        done.Add(f)
                        ' Mnemonic ampersands are stripped before comparing, so "&Yes" matches; a
                        ' box without Yes is closed instead, which covers a lone OK button.
                        Dim yes = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                        If yes Is Nothing Then f.Close() Else yes.PerformClick()
                    ElseIf fileName IsNot Nothing AndAlso buttons.Any(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save") Then
                        done.Add(f)
                        ' The name box is the first control whose type is exactly ComboBox, not a
                        ' subclass, with an editable drop-down; First throws when there is none,
                        ' which fails the test.
                        All(f).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                        buttons.First(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save").PerformClick()
                    End If
                Next
            End Sub
        ' The timer starts before action, so a modal window that action opens is met by the very
        ' next tick.
        t.Start()
        Try
            action()
        Finally
            ' Stopping in Finally means a throwing action leaves no timer behind to click buttons
            ' during later tests.
            t.Stop()
        End Try
        Return seen
    End Function

    Private Shared Function All(c As Control) As IEnumerable(Of Control)
        ' Depth-first and lazy: each child comes before its own descendants, and the tree is read
        ' only as the sequence is enumerated.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(All(x)))
    End Function

    Private Shared Sub WaitFor(busy As Func(Of Boolean))
        ' The wait is capped at 30 seconds and returns without failing; the caller's asserts then
        ' show whatever was left undone.
        Dim until = Now.AddSeconds(30)
        While busy() AndAlso Now < until
            ' DoEvents lets completion events that are posted to the UI thread run while waiting.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        ' One last pump handles a completion event queued at the moment busy turned false.
        Application.DoEvents()
    End Sub

    Private Shared Function TempFolder() As String
        ' A new GUID-named folder for each call keeps runs from seeing each other's files.
        Dim d = Path.Combine(Path.GetTempPath(), "raltetro-admintests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    <Fact>
    Sub UserAddedWithMd5Password_EditedAfterYes_Deleted()
        ' A row left behind by an earlier failed run is removed, so the save takes the insert
        ' path.
        Db.Exec("DELETE FROM operator WHERE userid='I9TUSER'")
        Dim f As New OperatorForm
        f.Show()
        f.TambahBtn.PerformClick()
        f.NamaTxt.Text = "Uji Admin"
        f.UserIdTxt.Text = "I9TUSER"
        f.PasswordTxt.Text = "rahasia"
        f.ComboBox1.Text = "KASIR"
        Answer(Sub() f.simpan_btn.PerformClick())
        ' The comparison uses MySQL's MD5, so the save passes only if the form stored the hash of
        ' the password.
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM operator WHERE userid='I9TUSER' AND sandi=MD5('rahasia') AND hak='KASIR' AND nama='Uji Admin'"))
        ' The user id sits in the grid's second column.
        Assert.Contains(f.DGV.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(1).Value) = "I9TUSER")

        ' Saving again under the same user id, with every other field changed, checks that the row
        ' is updated in place: the count of 1 below rules out a second row.
        f.NamaTxt.Text = "Uji Admin Baru"
        f.UserIdTxt.Text = "I9TUSER"
        f.PasswordTxt.Text = "baru"
        f.ComboBox1.Text = "ADMIN"
        Answer(Sub() f.simpan_btn.PerformClick())
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM operator WHERE userid='I9TUSER' AND sandi=MD5('baru') AND hak='ADMIN' AND nama='Uji Admin Baru'"))

        ' Making a cell of the user's row current is what selects that row for the delete button.
        f.DGV.CurrentCell = f.DGV.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "I9TUSER").Cells(0)
        Answer(Sub() f.Button2.PerformClick())
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM operator WHERE userid='I9TUSER'"))
        f.Dispose()
    End Sub

    <Fact>
    Sub BosGate_PassesOnlyWithTheBosPassword()
        Dim gate As New AksesBos_Form
        ' NamaFormTxt names the form the gate opens once the password is accepted.
        gate.NamaFormTxt.Text = "OperatorForm"
        gate.PasswordTxt.Text = "salah"
        ' The click is queued with BeginInvoke so it runs after ShowDialog has started its loop,
        ' not inside the callback that announces the window.
        Dim said = Ui.Run(Sub() gate.ShowDialog(),
                          Sub(w)
                              If w Is gate Then gate.BeginInvoke(New MethodInvoker(Sub()
                                                                                       gate.Button1.PerformClick()
                                                                                       gate.Close()
                                                                                   End Sub))
                          End Sub)
        Assert.Contains(said, Function(s) s.StartsWith("Password Salah"))
        ' A refused password must leave no OperatorForm open.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is OperatorForm)

        gate = New AksesBos_Form
        gate.NamaFormTxt.Text = "OperatorForm"
        gate.PasswordTxt.Text = "bos123"
        ' The test host is not the program's entry assembly, so the form itself cannot be created
        ' here; the right password passes the gate, which then closes.
        said = Ui.Run(Sub() gate.ShowDialog(), Sub(w) If w Is gate Then gate.BeginInvoke(New MethodInvoker(AddressOf gate.Button1.PerformClick)))
        Assert.DoesNotContain(said, Function(s) s.StartsWith("Password Salah"))
        ' Pending messages are pumped so the gate's own close has finished before its disposal is
        ' checked.
        Application.DoEvents()
        Assert.True(gate.IsDisposed)
    End Sub

    <Fact>
    Sub OwnPassword_ChangedOnlyWithTheRightOldOne()
        Db.Exec("DELETE FROM operator WHERE userid='I9TPASS'")
        Db.Exec("INSERT INTO operator (userid, sandi, nama, hak) VALUES ('I9TPASS', MD5('lama'), 'Uji Sandi', 'KASIR')")
        ' The form works on the user named by LoginName, so it is pointed at the row just
        ' inserted.
        LoginName = "I9TPASS"
        Dim f As New Rubah_password
        f.Show()
        f.Plama_text.Text = "keliru"
        f.Pbaru_text.Text = "baru"
        Dim said = Ui.Run(Sub() f.simpan_btn.PerformClick())
        Assert.Contains(said, Function(s) s.StartsWith("Ganti Tidak Bisa"))
        ' A wrong old password must leave the stored hash exactly as it was.
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM operator WHERE userid='I9TPASS' AND sandi=MD5('lama')"))

        f.Plama_text.Text = "lama"
        said = Ui.Run(Sub() f.simpan_btn.PerformClick())
        Assert.Contains(said, Function(s) s.StartsWith("Ganti Bisa"))
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM operator WHERE userid='I9TPASS' AND sandi=MD5('baru')"))
        f.Dispose()
        Db.Exec("DELETE FROM operator WHERE userid='I9TPASS'")
    End Sub

    <Fact>
    Sub BackupFile_RestoresTheRowsDeletedSince()
        Dim folder = TempFolder()
        ' The backup folder setting is saved here and put back in Finally, so other tests keep the
        ' real folder.
        Dim oldFolder = RalteTro.My.MySettings.Default.backup
        Db.Exec("DELETE FROM masterbrg WHERE kodebrg='I9TBAK'")
        Db.Exec("INSERT INTO masterbrg (kodebrg, namabrg, kelompok, hargajual) VALUES ('I9TBAK', 'Barang Backup', 'I9TGRUP', 1234)")
        Try
            ' The backup is written into the temporary folder, where exactly one .sql file is then
            ' expected.
            RalteTro.My.MySettings.Default.backup = folder
            Dim f As New BackupRestoreFrm
            f.Show()
            ' The restore's open dialog starts in the same folder.
            f.OpenFileDialog1.InitialDirectory = folder
            Dim said = Ui.Run(Sub() f.BtnBackup.PerformClick())
            Assert.Contains(said, Function(s) s.StartsWith("Backup Berhasil"))
            Dim file = Directory.GetFiles(folder, "*.sql").Single()

            ' The row is deleted after the backup, so only the restore can bring it back, with its
            ' name and price intact.
            Db.Exec("DELETE FROM masterbrg WHERE kodebrg='I9TBAK'")
            ' Answer types the backup's path into the open dialog and confirms the restore
            ' question.
            said = Answer(Sub() f.BtnRestore.PerformClick(), file)
            Assert.Contains(said, Function(s) s.StartsWith("Restore Berhasil"))
            Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM masterbrg WHERE kodebrg='I9TBAK' AND namabrg='Barang Backup' AND hargajual=1234"))
            f.Dispose()
        Finally
            RalteTro.My.MySettings.Default.backup = oldFolder
            Db.Exec("DELETE FROM masterbrg WHERE kodebrg='I9TBAK'")
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Sub ExportedPriceSheet_EditedAndImported_ChangesThePrices()
        Dim folder = TempFolder()
        Dim file = Path.Combine(folder, "harga.xlsx")
        Db.Exec("DELETE FROM masterbrg WHERE kodebrg IN ('I9TXL1','I9TXL2')")
        ' Two items with distinct prices: only the first is edited in the sheet, and the second
        ' proves that unedited rows keep their values.
        Db.Exec("INSERT INTO masterbrg (kodebrg, namabrg, kelompok, pricelist, hargabeli, hargajualp1, hargajualp2, hargajual, hargajualp4) VALUES " &
                "('I9TXL1', 'Barang Satu', 'I9TXLS', 100, 90, 110, 120, 130, 140), ('I9TXL2', 'Barang Dua', 'I9TXLS', 200, 190, 210, 220, 230, 240)")
        Try
            Dim f As New EksporXLSForm
            f.Show()
            ' Mono's file dialogs open on ~/Desktop, and warn in a box of their own where it is missing.
            f.SaveFileDialog1.InitialDirectory = folder
            f.OpenFileDialog1.InitialDirectory = folder
            ' The form's BW1 worker must be idle before the group filter is applied, or its
            ' results could land later and replace the grid.
            WaitFor(Function() f.BW1.IsBusy)
            f.KelompokCombo.Text = "I9TXLS"
            ' OnValidated is protected, so it is invoked by reflection; this raises Validated as
            ' leaving the box would, which filters the grid to the group.
            GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.KelompokCombo, {EventArgs.Empty})
            Assert.Equal(2, f.DataGridView1.Rows.Count)

            ' The wait runs inside Answer, so the timer keeps answering the save dialog and any
            ' message box until BWExpor has finished.
            Answer(Sub()
                       f.Button2.PerformClick()
                       WaitFor(Function() f.BWExpor.IsBusy)
                   End Sub, file)
            ' Excel through COM interop reads the exported headers and edits the first data row.
            Dim xl As New Microsoft.Office.Interop.Excel.Application
            Dim book = xl.Workbooks.Open(file)
            Dim sheet As Microsoft.Office.Interop.Excel.Worksheet = book.Worksheets(1)
            Assert.Equal("Kode Barang", sheet.Cells(1, 1).Value())
            Assert.Equal("I9TXL1", sheet.Cells(2, 1).Value())
            ' Columns D, E, G, I, K and M: pricelist, hargabeli, hargajualp1, hargajualp2, hargajual, hargajualp4.
            For Each c In {4, 5, 7, 9, 11, 13}
                ' Each price cell of row 2 (item I9TXL1) is raised by 5.
                sheet.Cells(2, c).Value = CDbl(sheet.Cells(2, c).Value()) + 5
            Next
            book.Save()
            xl.Quit()

            ' Import follows the same pattern: click, then wait for BWImpor while the open dialog
            ' is answered with the edited file.
            Answer(Sub()
                       f.Button1.PerformClick()
                       WaitFor(Function() f.BWImpor.IsBusy)
                   End Sub, file)
            ' Each price went up by 5: 100 to 105, 90 to 95, 110 to 115, 120 to 125, 130 to 135,
            ' 140 to 145.
            Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM masterbrg WHERE kodebrg='I9TXL1' AND pricelist=105 AND hargabeli=95 AND hargajualp1=115 AND hargajualp2=125 AND hargajual=135 AND hargajualp4=145"))
            ' The unedited second item keeps 200, 190 and 230.
            Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM masterbrg WHERE kodebrg='I9TXL2' AND pricelist=200 AND hargabeli=190 AND hargajual=230"))
            f.Dispose()
        Finally
            Db.Exec("DELETE FROM masterbrg WHERE kodebrg IN ('I9TXL1','I9TXL2')")
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Sub ServerWindow_BatalLeavesTheWindowUnderItEnabled()
        Dim main As New Form
        main.Show()
        ' The server window is shown modally over main and closed with its Button1; the assertion
        ' checks that it closed and that main takes input again.
        Assert.True(Ui.ClosedAndUnderEnabled(main, Sub() RalteTro.My.MyProject.Forms.Server_Form.ShowDialog(), Function(w) TryCast(w, Server_Form)?.Button1))
        main.Dispose()
    End Sub

    <Fact>
    Sub UpdateCheckWithoutUrl_SaysSoAndTheProgramGoesOn()
        Dim m As New MDI
        Dim said = Ui.Run(Sub() m.ToolStripButton3.PerformClick())
        Assert.Contains(said, Function(s) s.StartsWith("Update: URL server update belum diatur"))
        ' The program is not ended, and a later close still asks and backs up.
        Assert.False(m.IsDisposed)
        ' nobackup is private, so reflection reads it.
        Assert.False(CBool(GetType(MDI).GetField("nobackup", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m)))
        m.Dispose()
    End Sub

    <Fact>
    Sub LogoutKasir_OpensAnEmptyLoginThatLogsInAgain()
        ' The login the last user typed into must not come back filled in.
        With RalteTro.My.MyProject.Forms.Login_Form
            ' Logging in as BOS first leaves a session for Logout Kasir to end.
            .Show()
            .Username_text.Text = "BOS"
            .Password_text.Text = "bos123"
            .simpan_btn.PerformClick()
        End With
        Dim filled As New List(Of String)
        ' When the login window appears, the callback records what its boxes hold, types KASIR1's
        ' details and queues the login click so it runs once the window is up.
        Ui.Run(Sub() RalteTro.My.MyProject.Forms.MDI.LogutKasirToolStripMenuItem.PerformClick(),
               Sub(w)
                   Dim l = TryCast(w, Login_Form)
                   If l Is Nothing Then Return
                   filled.Add(l.Username_text.Text & l.Password_text.Text)
                   l.Username_text.Text = "KASIR1"
                   l.Password_text.Text = "kasir1"
                   l.BeginInvoke(New MethodInvoker(AddressOf l.simpan_btn.PerformClick))
               End Sub)
        ' Exactly one login window appeared, and both of its boxes were empty, so their joined
        ' text is "".
        Assert.Equal({""}, filled)
        Assert.Equal("KASIR1", LoginName)
        ' The main window's active-user label follows the new login.
        Assert.Equal("KASIR1", RalteTro.My.MyProject.Forms.MDI.UserAktif.Text)
    End Sub
End Class

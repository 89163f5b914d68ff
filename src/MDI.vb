' Main window of a store and cashier program. On load it fills two sync-history grids from MySQL,
' builds the stock search grid from a BarangClass, shows the login dialog, and turns on periodic
' refresh when the sinkron setting is positive. Most menu items and toolbar buttons open other
' forms; some go through AksesBos_Form, which first receives the target form's name in
' NamaFormTxt. FSCek is the one refresh path, called from load, the sync timer and the refresh
' buttons, each passing its own row limit. The nobackup field links the update flow to the closing
' handler, and update results from AutoUpdater are moved onto the UI thread before they are shown.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports AutoUpdaterDotNET
Imports System.Reflection
Imports System.IO

Public Class MDI
    ''' <summary>
    ''' Friend, so code outside this class can set it. Load resets it to False, and only
    ''' MDI_FormClosing reads it here.
    ''' </summary>
    Friend nobackup As Boolean
    ''' <summary>
    ''' Filled once in StartApps from MasterBrg.Company.idToko, so it is Nothing until StartApps has
    ''' run.
    ''' </summary>
    Public IDTOKo As String
    ''' <summary>
    ''' DGFilter is bound to its MBTable once, in StartApps. Later GrabBarang calls from the search
    ''' box do not rebind the grid.
    ''' </summary>
    Public MasterBrg As BarangClass
    ''' <summary>
    ''' Created in StartApps. The two period handlers use it to check whether a cashier period is
    ''' open.
    ''' </summary>
    Private PeriodeKasir As PeriodeKasirClass

    ''' <summary>
    ''' Order matters: StartApps must create MasterBrg and PeriodeKasir before the login closes and
    ''' handlers that use them can fire. FSCek catches its own errors, so a database failure there
    ''' only shows a warning. An exception from StartApps or the login jumps to the catch, which
    ''' skips the timer setup.
    ''' </summary>
    Private Sub MDI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            nobackup = False
            FSCek()
            StartApps()
            Login_Form.ShowDialog()
            ' Mono leaves a form disabled after a dialog shown from its Load; toggling Enabled restores it.
            Enabled = False
            Enabled = True

            ' The timer is only ever switched on here, never off. If sinkron is 0, the designer's
            ' Enabled state stands, and the label below reports whatever state results.
            If My.Settings.sinkron > 0 Then
                TimerSync.Enabled = True
            End If
            If TimerSync.Enabled = True Then
                sinkron_stat.Text = "Sinkron Aktif"
            Else
                sinkron_stat.Text = "Sinkron Non Aktif"
            End If
        Catch ex As Exception
            MessageBox.Show("System Unresponded :" & ex.Message)
            ' Server_Form opens modally after any startup failure; the main window stays open
            ' behind it.
            Server_Form.ShowDialog()
        End Try

    End Sub
    ' Mono draws the MDI client area over the sync panel that shares its place, once the window shows.
    Private Sub MDI_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SplitContainer1.BringToFront()
    End Sub
    ''' <summary>
    ''' Called once from MDI_Load. The first GrabBarang call passes three empty strings and True;
    ''' the search box later passes its text three times and False.
    ''' </summary>
    Private Sub StartApps()
        MasterBrg = New BarangClass
        PeriodeKasir = New PeriodeKasirClass

        'Generate Stok Filter
        MasterBrg.GrabBarang("", "", "", True)
        DGFilter.DataSource = MasterBrg.MBTable
        ' DGFilter must end up with at least 13 columns. With fewer, Columns(i) throws inside the
        ' loop below, and MDI_Load's catch takes the Server_Form path.
        DGFilter.Columns(1).Width = 200
        For i As Integer = 8 To 12
            DGFilter.Columns(i).Visible = False
        Next
        'Get Detail Header Payment
        IDTOKo = MasterBrg.Company.idToko
        ' Appends to the designer title. Since StartApps runs only once, the company name appears
        ' once.
        Text = Text & MasterBrg.Company.nama
    End Sub

    Private Sub RubahPasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RubahPasswordToolStripMenuItem.Click
        ' On Error Resume Next drops any error from Show silently; the same pattern recurs in the
        ' other modeless openers below.
        On Error Resume Next
        Rubah_password.Show(Me)
    End Sub

    Private Sub LoginStrip_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        Login_Form.Show(Me)
    End Sub

    Private Sub MatikanAplikasiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MatikanAplikasiToolStripMenuItem.Click
        If MessageBox.Show("Tutup Aplikasi", "Konfirmasi", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' Environment.Exit ends the process at once, so MDI_FormClosing never runs on this
            ' path: there is no confirmation and no autobackup.
            Environment.Exit(0)
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' The wait cursor stays on while InputBarangForm is open modally and is reset once it
        ' closes.
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        InputBarangForm.ShowDialog()

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub InputBarangToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Routes the menu item through the toolbar button so both share the cursor handling.
        ToolStripButton1.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        ' AksesBos_Form learns which form to open from NamaFormTxt. The name must be set before
        ' ShowDialog; this pattern is also used for OperatorForm, UpdateStokManual and
        ' StokAliasFrm.
        AksesBos_Form.NamaFormTxt.Text = "EksporXLSForm"
        AksesBos_Form.ShowDialog()
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        CariBarang.Show(Me)
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' Enter moves from the search box to the results grid; F7 in the grid moves back
        ' (DataGridView1_KeyDown).
        If e.KeyCode = Keys.Enter Then
            DGFilter.Focus()

        End If
    End Sub
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DGFilter.KeyDown
        If e.KeyCode = Keys.F7 Then
            TextBox1.Focus()
        End If
    End Sub
    Private Sub TextBox1_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Runs on every keystroke, with the same text as all three filters; an emptied box re-runs
        ' the query with empty strings and False.
        MasterBrg.GrabBarang(TextBox1.Text, TextBox1.Text, TextBox1.Text, False)

    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        ' If a period is open, its details are shown; otherwise the user is offered PeriodeForm to
        ' open one. PeriodeToolStrip_Click repeats this logic and JualToolStripMenuItem clicks
        ' this button, so keep the copies in step.
        If PeriodeKasir.CekPeriodeAktif = True Then
            ShowPeriodeForm.ShowDialog()
        Else
            If MessageBox.Show("Tidak ada kasir Aktif, Klik Yes Untuk Open Periode", "Periode Kasir Kosong", _
          MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                PeriodeForm.ShowDialog()
            End If
        End If
    End Sub

    Private Sub DataUserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DataUserToolStripMenuItem.Click
        AksesBos_Form.NamaFormTxt.Text = "OperatorForm"
        AksesBos_Form.ShowDialog()
    End Sub

    Private Sub JualToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JualToolStripMenuItem.Click
        ToolStripButton4.PerformClick()
    End Sub

    Private Sub PrinterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrinterToolStripMenuItem.Click
        On Error Resume Next
        PrinterForm.Show(Me)
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        On Error Resume Next
        BeliForm.Show(Me)
    End Sub

    Private Sub RepackBtn_Click(sender As Object, e As EventArgs) Handles RepackBtn.Click
        On Error Resume Next
        RepackForm1.Show(Me)
    End Sub

    Private Sub PeriodeToolStrip_Click(sender As Object, e As EventArgs) Handles PeriodeToolStrip.Click
        If PeriodeKasir.CekPeriodeAktif = True Then
            ShowPeriodeForm.ShowDialog()
        Else
            If MessageBox.Show("Tidak ada kasir Aktif, Klik Yes Untuk Open Periode", "Periode Kasir Kosong", _
          MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                PeriodeForm.ShowDialog()
            End If
        End If
    End Sub

    Private Sub TutupKasirToolStrip_Click(sender As Object, e As EventArgs) Handles TutupKasirToolStrip.Click
        On Error Resume Next
        TutupPeriodeForm.Show(Me)
    End Sub

    Private Sub PengeluaranToolStrip_Click(sender As Object, e As EventArgs) Handles PengeluaranToolStrip.Click
        On Error Resume Next
        PengeluaranForm.Show(Me)
    End Sub

    Private Sub DaftarStokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DaftarStokToolStripMenuItem.Click
        On Error Resume Next
        ' Same form as the Stok Minus item, but opened modally here with this title, and modeless
        ' there with its own.
        MasterBrgView.Text = "Master Barang"
        MasterBrgView.ShowDialog()
    End Sub

    Private Sub SinkronStokManuaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SinkronStokManuaToolStripMenuItem.Click
        On Error Resume Next
        AksesBos_Form.NamaFormTxt.Text = "UpdateStokManual"
        AksesBos_Form.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Errors from either Dispose are swallowed without a message.
        Try
            Me.Dispose()
            Splash_form.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MDI_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
    End Sub

    Private Sub ServerSinkronToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServerSinkronToolStripMenuItem.Click

        GDriveForm.ShowDialog()
    End Sub

    Private Sub ExportMenu_Click(sender As Object, e As EventArgs)
        UploadForm.ShowDialog()
    End Sub

    Private Sub DGVHis_DoubleClick(sender As Object, e As EventArgs) Handles DGVHis.DoubleClick
        Try
            ' CurrentRow is Nothing when the grid has no rows. The resulting exception is
            ' swallowed, so the double-click does nothing.
            Dim i As Integer = DGVHis.CurrentRow.Index
            ' Cell 1 is the Filename column from FSCek's query; it becomes ApplyForm's title.
            ApplyForm.Text = DGVHis.Rows(i).Cells(1).Value
            ApplyForm.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub DGMutasi_DoubleClick(sender As Object, e As EventArgs) Handles DGMutasi.DoubleClick
        Try
            ' Unlike DGVHis, failures here are reported to the user. Column 2 is Waktu and column
            ' 3 is Status, per FSCek's SELECT order.
            Dim i As Integer = DGMutasi.CurrentRow.Index
            ' Both open with the filename as the title. A mutation already marked APPLY opens with
            ' PembelianBtn disabled; any other status also gets its Waktu as the date.
            If Not DGMutasi.Item(3, i).Value = "APPLY" Then
                TerimaMutasiForm.Text = DGMutasi.Rows(i).Cells(1).Value
                TerimaMutasiForm.TanggalMutasi.Value = DGMutasi.Item(2, DGMutasi.CurrentCell.RowIndex).Value
                TerimaMutasiForm.ShowDialog()
            Else
                TerimaMutasiForm.Text = DGMutasi.Rows(i).Cells(1).Value
                TerimaMutasiForm.PembelianBtn.Enabled = False
                TerimaMutasiForm.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub MDI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When True (set by the update check and the server window's restart), the app exits with no prompt and no BackupAll.
        If nobackup = True Then
            Splash_form.Dispose()
            Application.ExitThread()
        Else


            ' Yes runs the optional backup, then disposes this form and the splash. No sets
            ' e.Cancel, which keeps the application running.
            If MessageBox.Show("Tutup Aplikasi", "Konfirmasi", _
           MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then

                ' BackupAll runs before Me.Dispose, so the backup finishes while the main window
                ' still exists.
                If My.Settings.autobackup = 1 Then
                    BackupAll()
                End If

                Me.Dispose()

                Splash_form.Dispose()

            Else
                e.Cancel = True

            End If
        End If

    End Sub

    Private Sub LaporanSinkronisasiStokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LaporanSinkronisasiStokToolStripMenuItem.Click
        KartuStokForm.Show()
    End Sub

    Private Sub ReturBeliBtn_Click(sender As Object, e As EventArgs) Handles ReturBeliBtn.Click
        On Error Resume Next
        ' Reuses the purchase form with a return title; ToolStripButton2 shows the same form
        ' without changing its Text.
        BeliForm.Text = "Retur Pembelian"
        BeliForm.Show(Me)
    End Sub

    Private Sub SyncStokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SyncStokToolStripMenuItem.Click
        UploadForm.ShowDialog()
    End Sub

    Private Sub StokMinusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StokMinusToolStripMenuItem.Click
        MasterBrgView.Text = "Stok Minus"
        MasterBrgView.Show()
    End Sub

    Private Sub OmzetCustomerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OmzetCustomerToolStripMenuItem.Click
        OmzetCustomer.Show()
    End Sub

    Private Sub LogutKasirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogutKasirToolStripMenuItem.Click
        Login_Form.ShowDialog()
    End Sub

    Private Sub CetakBarcodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CetakBarcodeToolStripMenuItem.Click
        Barcode.ShowDialog()
    End Sub

    Private Sub BackupRestoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupRestoreToolStripMenuItem.Click
        BackupRestoreFrm.ShowDialog()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Clock label updated on each Timer1 tick, in day-month-year order with 24-hour time.
        Tgl_kom.Text = Now.ToString("dd-MM-yyyy HH:mm")
    End Sub
    ''' <summary>
    ''' jumlah caps both queries: 20 from load, the timer and both refresh buttons; 150 from
    ''' Button1; 250 from Button2. Both queries run before either grid is rebound, so a failure in
    ''' either leaves both grids unchanged and shows the "Masalah Folder Sync" warning.
    ''' </summary>
    Public Sub FSCek(Optional jumlah As Integer = 20)
        Try
            Dim queryNewdata As String
            Dim queryMutasi As String
            Dim DTNewdata As New DataTable
            Dim DTMutasi As New DataTable

            ' The aliases fix the column order Id, Filename, Waktu, Status that the double-click
            ' handlers and the loops below index by number. For example, FSCek(150) ends the SQL
            ' with "order by waktu DESC limit 150", giving the newest 150 rows.
            queryMutasi = String.Format("select idsync as 'Id',filename as Filename,waktu as Waktu, status as Status from sync_mutasi order by waktu DESC limit {0}", jumlah)
            Dim dreader As MySqlDataReader = MySqlHelper.ExecuteReader(varConString, queryMutasi)
            DTMutasi.Load(dreader)

            queryNewdata = String.Format("select idsync as 'Id',filename as Filename,waktu as Waktu, status as Status from sync_newdata order by waktu DESC limit {0}", jumlah)
            Dim dreader1 As MySqlDataReader = MySqlHelper.ExecuteReader(varConString, queryNewdata)
            DTNewdata.Load(dreader1)


            DGVHis.DataSource = DTNewdata
            DGMutasi.DataSource = DTMutasi

            ' Only rows whose Status is exactly "BELUM APPLY" are tinted, cyan for mutations. Rows
            ' of any other status keep the default colour, since the DataSource was just replaced.
            For w = 0 To DGMutasi.RowCount - 1
                If DGMutasi.Rows(w).Cells(3).Value = "BELUM APPLY" Then
                    DGMutasi.Rows(w).DefaultCellStyle.BackColor = Color.Cyan
                End If
            Next

            ' Same check for new-data rows, tinted orange instead.
            For w = 0 To DGVHis.RowCount - 1
                If DGVHis.Rows(w).Cells(3).Value = "BELUM APPLY" Then
                    DGVHis.Rows(w).DefaultCellStyle.BackColor = Color.Orange
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(String.Format("Ada Masalah Pada Folder Sync : {0}", ex.Message), "Masalah Folder Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub


    Private Sub HistoryCustomerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HistoryCustomerToolStripMenuItem.Click
        info_nota_jual_frm.ShowDialog()
    End Sub

    Private Sub AturLokasiStokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AturLokasiStokToolStripMenuItem.Click
        AksesBos_Form.NamaFormTxt.Text = "StokAliasFrm"
        AksesBos_Form.ShowDialog()
    End Sub

    Private Sub TimerSync_Tick(sender As Object, e As EventArgs) Handles TimerSync.Tick
        ' The setting is checked on every tick. When sinkron is 0 the timer keeps running, but
        ' ticks do nothing.
        If My.Settings.sinkron > 0 Then
            TimerSync.Enabled = True
            FSCek()
        End If

    End Sub

    Private Sub DGVHis_GotFocus(sender As Object, e As EventArgs) Handles DGVHis.GotFocus
        ' FSCek replaces DGVHis's DataSource, which would reset the row the user is selecting, so
        ' refreshing pauses while the grid has focus.
        TimerSync.Enabled = False
    End Sub

    Private Sub DGVHis_LostFocus(sender As Object, e As EventArgs) Handles DGVHis.LostFocus
        ' Re-enables even when sinkron is 0; TimerSync_Tick checks the setting again, so those
        ' ticks stay idle.
        TimerSync.Enabled = True

    End Sub

    Private Sub DGMutasi_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGMutasi.CellContentClick

    End Sub

    Private Sub DGFilter_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGFilter.CellFormatting
        ' Sets the whole column's default style from a single cell's value. Numeric values in
        ' columns 0–7 use two decimals, and numeric values in later columns use none. For example,
        ' 1234.5 in column 2 shows with two decimals and the current culture's group separator;
        ' non-numeric cells leave the style as it is.
        If IsNumeric(e.Value) And e.ColumnIndex < 8 Then
            DGFilter.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGFilter.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
        ElseIf IsNumeric(e.Value) Then
            DGFilter.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGFilter.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N0"
        End If
    End Sub

    Private Sub FSWMutasi_Created(sender As Object, e As FileSystemEventArgs) Handles FSWMutasi.Created

    End Sub

    Private Sub btnRefresh1_Click(sender As Object, e As EventArgs) Handles btnRefresh1.Click
        FSCek(20)
    End Sub


    Private Sub Btn_Refresh2_Click(sender As Object, e As EventArgs) Handles Btn_Refresh2.Click
        FSCek(20)
    End Sub

    Private Sub CekStokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CekStokToolStripMenuItem.Click
        KartuStok2.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Button1 and Button2 load deeper histories (150 and 250 rows) than the default 20.
        FSCek(150)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        FSCek(250)
    End Sub

    Private Sub ReStokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReStokToolStripMenuItem.Click
        ReStokForm.ShowDialog()
    End Sub

    Private Sub InfoMutasi_TS_Click(sender As Object, e As EventArgs) Handles InfoMutasi_TS.Click
        ' ShowInTaskbar is set before Show so the modeless window gets its own taskbar entry.
        InfoMutasi.ShowInTaskbar = True
        InfoMutasi.Show()
    End Sub

    Private Sub MutasiKeTokoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MutasiKeTokoToolStripMenuItem.Click
        On Error Resume Next
        MutasiForm.Show(Me)
    End Sub

    Private Sub MutasiAntarGudangToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MutasiAntarGudangToolStripMenuItem.Click
        MutasiGudangFrm.ShowInTaskbar = True
        MutasiGudangFrm.Show()
    End Sub

    Private Sub CekDropBox_TS_Click(sender As Object, e As EventArgs) Handles CekDropBox_TS.Click
        FolderDropBox.ShowDialog()
    End Sub

    Private Sub CekSelisihStokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CekSelisihStokToolStripMenuItem.Click
        SelisihStokForm.Show()
    End Sub

    Private Sub DGVHis_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVHis.CellContentClick

    End Sub

    Private Sub ToolStripButton3_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton3.Click

        Try
            ' The update URL comes only from the appSettings key AutoUpdater. If it is blank or
            ' missing, the user is warned and the method returns; the Finally block still resets
            ' the cursor.
            Dim updateUrl As String = System.Configuration.ConfigurationManager.AppSettings("AutoUpdater")

            If String.IsNullOrWhiteSpace(updateUrl) Then
                MessageBox.Show(
                "URL server update belum diatur. Tambahkan key 'AutoUpdater' di App.config (appSettings).",
                "Update", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Me.Cursor = Cursors.WaitCursor

            ' Removing before adding keeps a single subscription. Without it, each click would add
            ' another handler, and one check would show its result once per click made.
            RemoveHandler AutoUpdater.CheckForUpdateEvent, AddressOf AutoUpdater_CheckForUpdateEvent
            AddHandler AutoUpdater.CheckForUpdateEvent, AddressOf AutoUpdater_CheckForUpdateEvent

            AutoUpdater.Start(updateUrl, System.Reflection.Assembly.GetExecutingAssembly())

        Catch ex As Exception
            MessageBox.Show("Gagal memeriksa pembaruan: " & ex.Message, "Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ' Gunakan signature EXACT untuk menghindari ambiguitas
    Private Sub AutoUpdater_CheckForUpdateEvent(ByVal args As AutoUpdaterDotNET.UpdateInfoEventArgs)
        ' The event may be raised off the UI thread. BeginInvoke queues the display onto the UI
        ' thread when the window handle exists; without a handle, the call is made directly.
        If Me.IsHandleCreated Then
            Me.BeginInvoke(New Action(Sub() TampilkanHasilUpdate(args)))
        Else
            TampilkanHasilUpdate(args)
        End If
    End Sub

    Private Sub TampilkanHasilUpdate(ByVal args As AutoUpdaterDotNET.UpdateInfoEventArgs)
        ' A Nothing args is reported as a connection failure, and a set Error as an unreachable
        ' server. Otherwise the user is told either that an update is available or that the
        ' installed version is current.
        If args Is Nothing Then
            MessageBox.Show("Tidak dapat terhubung ke server update.", "Update", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If args.Error IsNot Nothing Then
            MessageBox.Show("Tidak dapat menjangkau server update." & vbCrLf & args.Error.Message, "Update", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If args.IsUpdateAvailable Then
            ' Yes downloads and installs, No opens the download page, and Cancel does nothing.
            Select Case MessageBox.Show(
            "Versi baru " & args.CurrentVersion & " tersedia." & vbCrLf & "Versi terpasang: " & args.InstalledVersion.ToString() & vbCrLf & vbCrLf &
            "Klik Yes untuk mengunduh & menginstal sekarang," & vbCrLf &
            "atau No untuk membuka halaman unduhan.",
            "Update Tersedia",
            MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information)

                Case DialogResult.Yes
                    Try
                        ' True when the program must end for the update; the close then skips the
                        ' confirmation and the backup.
                        If AutoUpdater.DownloadUpdate(args) Then
                            nobackup = True
                            Application.ExitThread()
                        End If
                    Catch ex As Exception
                        MessageBox.Show("Gagal mengunduh update: " & ex.Message, "Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                Case DialogResult.No
                    If Not String.IsNullOrEmpty(args.DownloadURL) Then
                        ' Process.Start hands the URL to the shell. An empty DownloadURL is
                        ' skipped, so No then does nothing.
                        Process.Start(args.DownloadURL)
                    End If
            End Select
        Else
            MessageBox.Show("Aplikasi sudah versi terbaru (" & args.InstalledVersion.ToString() & ").", "Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
End Class

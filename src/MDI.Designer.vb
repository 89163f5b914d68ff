<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDI
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDI))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RubahPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrinterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ServerSinkronToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AturLokasiStokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReStokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DaftarStokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LaporanSinkronisasiStokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StokMinusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CekStokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CekSelisihStokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PenjualanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LaporanPenjualanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OmzetPenjualanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RekapPenjualanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.LaporanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OmzetCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoryCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShortCutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SinkronStokManuaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MutasiBarangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MutasiKeTokoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MutasiAntarGudangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SyncStokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CetakBarcodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupRestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.IP_text = New System.Windows.Forms.ToolStripSplitButton()
        Me.LogutKasirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatikanAplikasiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tgl_kom = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UserAktif = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SebagaiStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sinkron_stat = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ReturBeliBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.PengeluaranToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PeriodeToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.TutupKasirToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.RepackBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CekDropBox_TS = New System.Windows.Forms.ToolStripButton()
        Me.InfoMutasi_TS = New System.Windows.Forms.ToolStripButton()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DGFilter = New System.Windows.Forms.DataGridView()
        Me.TextBox1 = New TextBox_Ver1.TextBoxDavid()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnRefresh1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DGMutasi = New System.Windows.Forms.DataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Btn_Refresh2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DGVHis = New System.Windows.Forms.DataGridView()
        Me.FSWmaster = New System.IO.FileSystemWatcher()
        Me.FSWMutasi = New System.IO.FileSystemWatcher()
        Me.TimerSync = New System.Windows.Forms.Timer(Me.components)
        Me.BW_Check = New System.ComponentModel.BackgroundWorker()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DGFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DGMutasi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVHis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FSWmaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FSWMutasi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.LightBlue
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ShortCutToolStripMenuItem, Me.SinkronStokManuaToolStripMenuItem, Me.MutasiBarangToolStripMenuItem, Me.SyncStokToolStripMenuItem, Me.CetakBarcodeToolStripMenuItem, Me.BackupRestoreToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1209, 40)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataUserToolStripMenuItem, Me.RubahPasswordToolStripMenuItem, Me.ToolStripMenuItem5, Me.PrinterToolStripMenuItem, Me.ToolStripSeparator4, Me.ServerSinkronToolStripMenuItem, Me.AturLokasiStokToolStripMenuItem, Me.ReStokToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.FileMenu.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FileMenu.Image = CType(resources.GetObject("FileMenu.Image"), System.Drawing.Image)
        Me.FileMenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(163, 36)
        Me.FileMenu.Text = "&Konfigurasi Aplikasi"
        '
        'DataUserToolStripMenuItem
        '
        Me.DataUserToolStripMenuItem.Image = CType(resources.GetObject("DataUserToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DataUserToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DataUserToolStripMenuItem.Name = "DataUserToolStripMenuItem"
        Me.DataUserToolStripMenuItem.Size = New System.Drawing.Size(187, 30)
        Me.DataUserToolStripMenuItem.Text = "Data User"
        '
        'RubahPasswordToolStripMenuItem
        '
        Me.RubahPasswordToolStripMenuItem.Image = CType(resources.GetObject("RubahPasswordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RubahPasswordToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RubahPasswordToolStripMenuItem.Name = "RubahPasswordToolStripMenuItem"
        Me.RubahPasswordToolStripMenuItem.Size = New System.Drawing.Size(187, 30)
        Me.RubahPasswordToolStripMenuItem.Text = "Rubah Password"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(184, 6)
        '
        'PrinterToolStripMenuItem
        '
        Me.PrinterToolStripMenuItem.Image = CType(resources.GetObject("PrinterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrinterToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrinterToolStripMenuItem.Name = "PrinterToolStripMenuItem"
        Me.PrinterToolStripMenuItem.Size = New System.Drawing.Size(187, 30)
        Me.PrinterToolStripMenuItem.Text = "Printer"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(184, 6)
        '
        'ServerSinkronToolStripMenuItem
        '
        Me.ServerSinkronToolStripMenuItem.Image = CType(resources.GetObject("ServerSinkronToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ServerSinkronToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ServerSinkronToolStripMenuItem.Name = "ServerSinkronToolStripMenuItem"
        Me.ServerSinkronToolStripMenuItem.Size = New System.Drawing.Size(187, 30)
        Me.ServerSinkronToolStripMenuItem.Text = "Server Sinkron"
        '
        'AturLokasiStokToolStripMenuItem
        '
        Me.AturLokasiStokToolStripMenuItem.Image = CType(resources.GetObject("AturLokasiStokToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AturLokasiStokToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.AturLokasiStokToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AturLokasiStokToolStripMenuItem.Name = "AturLokasiStokToolStripMenuItem"
        Me.AturLokasiStokToolStripMenuItem.Size = New System.Drawing.Size(187, 30)
        Me.AturLokasiStokToolStripMenuItem.Text = "Atur Lokasi Stok"
        '
        'ReStokToolStripMenuItem
        '
        Me.ReStokToolStripMenuItem.Name = "ReStokToolStripMenuItem"
        Me.ReStokToolStripMenuItem.Size = New System.Drawing.Size(187, 30)
        Me.ReStokToolStripMenuItem.Text = "Re-Stok"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(184, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(187, 30)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.excel
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(150, 36)
        Me.ToolStripMenuItem2.Text = "Ekspor-Impor Data"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StokToolStripMenuItem, Me.PenjualanToolStripMenuItem, Me.OmzetCustomerToolStripMenuItem, Me.HistoryCustomerToolStripMenuItem})
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(119, 36)
        Me.ToolStripMenuItem3.Text = "Cetak Laporan"
        '
        'StokToolStripMenuItem
        '
        Me.StokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DaftarStokToolStripMenuItem, Me.LaporanSinkronisasiStokToolStripMenuItem, Me.StokMinusToolStripMenuItem, Me.CekStokToolStripMenuItem, Me.CekSelisihStokToolStripMenuItem})
        Me.StokToolStripMenuItem.Image = CType(resources.GetObject("StokToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StokToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StokToolStripMenuItem.Name = "StokToolStripMenuItem"
        Me.StokToolStripMenuItem.Size = New System.Drawing.Size(175, 30)
        Me.StokToolStripMenuItem.Text = "Stok"
        '
        'DaftarStokToolStripMenuItem
        '
        Me.DaftarStokToolStripMenuItem.Name = "DaftarStokToolStripMenuItem"
        Me.DaftarStokToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.DaftarStokToolStripMenuItem.Text = "Data Barang"
        '
        'LaporanSinkronisasiStokToolStripMenuItem
        '
        Me.LaporanSinkronisasiStokToolStripMenuItem.Name = "LaporanSinkronisasiStokToolStripMenuItem"
        Me.LaporanSinkronisasiStokToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.LaporanSinkronisasiStokToolStripMenuItem.Text = "Kartu Stok"
        '
        'StokMinusToolStripMenuItem
        '
        Me.StokMinusToolStripMenuItem.Name = "StokMinusToolStripMenuItem"
        Me.StokMinusToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.StokMinusToolStripMenuItem.Text = "Stok Minus"
        '
        'CekStokToolStripMenuItem
        '
        Me.CekStokToolStripMenuItem.Name = "CekStokToolStripMenuItem"
        Me.CekStokToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CekStokToolStripMenuItem.Text = "Cek Stok"
        Me.CekStokToolStripMenuItem.Visible = False
        '
        'CekSelisihStokToolStripMenuItem
        '
        Me.CekSelisihStokToolStripMenuItem.Name = "CekSelisihStokToolStripMenuItem"
        Me.CekSelisihStokToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CekSelisihStokToolStripMenuItem.Text = "Cek Selisih Stok"
        '
        'PenjualanToolStripMenuItem
        '
        Me.PenjualanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LaporanPenjualanToolStripMenuItem, Me.OmzetPenjualanToolStripMenuItem, Me.RekapPenjualanToolStripMenuItem, Me.ToolStripMenuItem4, Me.LaporanToolStripMenuItem})
        Me.PenjualanToolStripMenuItem.Image = CType(resources.GetObject("PenjualanToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PenjualanToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PenjualanToolStripMenuItem.Name = "PenjualanToolStripMenuItem"
        Me.PenjualanToolStripMenuItem.Size = New System.Drawing.Size(175, 30)
        Me.PenjualanToolStripMenuItem.Text = "Penjualan"
        Me.PenjualanToolStripMenuItem.Visible = False
        '
        'LaporanPenjualanToolStripMenuItem
        '
        Me.LaporanPenjualanToolStripMenuItem.Name = "LaporanPenjualanToolStripMenuItem"
        Me.LaporanPenjualanToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.LaporanPenjualanToolStripMenuItem.Text = "Laporan Kas / Periode"
        '
        'OmzetPenjualanToolStripMenuItem
        '
        Me.OmzetPenjualanToolStripMenuItem.Name = "OmzetPenjualanToolStripMenuItem"
        Me.OmzetPenjualanToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.OmzetPenjualanToolStripMenuItem.Text = "Omzet Penjualan"
        '
        'RekapPenjualanToolStripMenuItem
        '
        Me.RekapPenjualanToolStripMenuItem.Name = "RekapPenjualanToolStripMenuItem"
        Me.RekapPenjualanToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.RekapPenjualanToolStripMenuItem.Text = "Rekap Penjualan"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(186, 6)
        '
        'LaporanToolStripMenuItem
        '
        Me.LaporanToolStripMenuItem.Name = "LaporanToolStripMenuItem"
        Me.LaporanToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.LaporanToolStripMenuItem.Text = "Laporan Setoran Kasir"
        '
        'OmzetCustomerToolStripMenuItem
        '
        Me.OmzetCustomerToolStripMenuItem.Image = CType(resources.GetObject("OmzetCustomerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OmzetCustomerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OmzetCustomerToolStripMenuItem.Name = "OmzetCustomerToolStripMenuItem"
        Me.OmzetCustomerToolStripMenuItem.Size = New System.Drawing.Size(175, 30)
        Me.OmzetCustomerToolStripMenuItem.Text = "Omzet Customer"
        '
        'HistoryCustomerToolStripMenuItem
        '
        Me.HistoryCustomerToolStripMenuItem.Image = CType(resources.GetObject("HistoryCustomerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HistoryCustomerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HistoryCustomerToolStripMenuItem.Name = "HistoryCustomerToolStripMenuItem"
        Me.HistoryCustomerToolStripMenuItem.Size = New System.Drawing.Size(175, 30)
        Me.HistoryCustomerToolStripMenuItem.Text = "History Customer"
        '
        'ShortCutToolStripMenuItem
        '
        Me.ShortCutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JualToolStripMenuItem})
        Me.ShortCutToolStripMenuItem.Name = "ShortCutToolStripMenuItem"
        Me.ShortCutToolStripMenuItem.Size = New System.Drawing.Size(66, 36)
        Me.ShortCutToolStripMenuItem.Text = "ShortCut"
        Me.ShortCutToolStripMenuItem.Visible = False
        '
        'JualToolStripMenuItem
        '
        Me.JualToolStripMenuItem.Name = "JualToolStripMenuItem"
        Me.JualToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.JualToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.JualToolStripMenuItem.Text = "Jual"
        '
        'SinkronStokManuaToolStripMenuItem
        '
        Me.SinkronStokManuaToolStripMenuItem.Image = CType(resources.GetObject("SinkronStokManuaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SinkronStokManuaToolStripMenuItem.Name = "SinkronStokManuaToolStripMenuItem"
        Me.SinkronStokManuaToolStripMenuItem.Size = New System.Drawing.Size(138, 36)
        Me.SinkronStokManuaToolStripMenuItem.Text = "Rubah Stok Manual"
        '
        'MutasiBarangToolStripMenuItem
        '
        Me.MutasiBarangToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MutasiKeTokoToolStripMenuItem, Me.MutasiAntarGudangToolStripMenuItem})
        Me.MutasiBarangToolStripMenuItem.Image = CType(resources.GetObject("MutasiBarangToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MutasiBarangToolStripMenuItem.Name = "MutasiBarangToolStripMenuItem"
        Me.MutasiBarangToolStripMenuItem.Size = New System.Drawing.Size(111, 36)
        Me.MutasiBarangToolStripMenuItem.Text = "Mutasi Barang"
        '
        'MutasiKeTokoToolStripMenuItem
        '
        Me.MutasiKeTokoToolStripMenuItem.Name = "MutasiKeTokoToolStripMenuItem"
        Me.MutasiKeTokoToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.MutasiKeTokoToolStripMenuItem.Text = "Mutasi Ke Toko"
        '
        'MutasiAntarGudangToolStripMenuItem
        '
        Me.MutasiAntarGudangToolStripMenuItem.Name = "MutasiAntarGudangToolStripMenuItem"
        Me.MutasiAntarGudangToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.MutasiAntarGudangToolStripMenuItem.Text = "Mutasi Antar Gudang"
        '
        'SyncStokToolStripMenuItem
        '
        Me.SyncStokToolStripMenuItem.Image = CType(resources.GetObject("SyncStokToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SyncStokToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SyncStokToolStripMenuItem.Name = "SyncStokToolStripMenuItem"
        Me.SyncStokToolStripMenuItem.Size = New System.Drawing.Size(94, 36)
        Me.SyncStokToolStripMenuItem.Text = "Sync Stok"
        '
        'CetakBarcodeToolStripMenuItem
        '
        Me.CetakBarcodeToolStripMenuItem.Image = CType(resources.GetObject("CetakBarcodeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CetakBarcodeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CetakBarcodeToolStripMenuItem.Name = "CetakBarcodeToolStripMenuItem"
        Me.CetakBarcodeToolStripMenuItem.Size = New System.Drawing.Size(127, 36)
        Me.CetakBarcodeToolStripMenuItem.Text = "Cetak Barcode"
        '
        'BackupRestoreToolStripMenuItem
        '
        Me.BackupRestoreToolStripMenuItem.Image = CType(resources.GetObject("BackupRestoreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BackupRestoreToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BackupRestoreToolStripMenuItem.Name = "BackupRestoreToolStripMenuItem"
        Me.BackupRestoreToolStripMenuItem.Size = New System.Drawing.Size(165, 36)
        Me.BackupRestoreToolStripMenuItem.Text = "Backup dan Restore DB"
        '
        'StatusStrip
        '
        Me.StatusStrip.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IP_text, Me.Tgl_kom, Me.UserAktif, Me.ToolStripStatusLabel1, Me.SebagaiStatus, Me.sinkron_stat})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 557)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1209, 34)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'IP_text
        '
        Me.IP_text.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogutKasirToolStripMenuItem, Me.MatikanAplikasiToolStripMenuItem})
        Me.IP_text.Image = CType(resources.GetObject("IP_text.Image"), System.Drawing.Image)
        Me.IP_text.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IP_text.Name = "IP_text"
        Me.IP_text.Size = New System.Drawing.Size(93, 32)
        Me.IP_text.Text = "Start"
        '
        'LogutKasirToolStripMenuItem
        '
        Me.LogutKasirToolStripMenuItem.Image = CType(resources.GetObject("LogutKasirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LogutKasirToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LogutKasirToolStripMenuItem.Name = "LogutKasirToolStripMenuItem"
        Me.LogutKasirToolStripMenuItem.Size = New System.Drawing.Size(236, 32)
        Me.LogutKasirToolStripMenuItem.Text = "Logout Kasir"
        '
        'MatikanAplikasiToolStripMenuItem
        '
        Me.MatikanAplikasiToolStripMenuItem.Image = CType(resources.GetObject("MatikanAplikasiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MatikanAplikasiToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MatikanAplikasiToolStripMenuItem.Name = "MatikanAplikasiToolStripMenuItem"
        Me.MatikanAplikasiToolStripMenuItem.Size = New System.Drawing.Size(236, 32)
        Me.MatikanAplikasiToolStripMenuItem.Text = "Matikan Aplikasi"
        '
        'Tgl_kom
        '
        Me.Tgl_kom.Image = CType(resources.GetObject("Tgl_kom.Image"), System.Drawing.Image)
        Me.Tgl_kom.Name = "Tgl_kom"
        Me.Tgl_kom.Size = New System.Drawing.Size(175, 29)
        Me.Tgl_kom.Text = "Tanggal Dan Jam"
        '
        'UserAktif
        '
        Me.UserAktif.Image = CType(resources.GetObject("UserAktif.Image"), System.Drawing.Image)
        Me.UserAktif.Name = "UserAktif"
        Me.UserAktif.Size = New System.Drawing.Size(180, 29)
        Me.UserAktif.Text = "User Belum Login"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(101, 29)
        Me.ToolStripStatusLabel1.Text = "| Sebagai :"
        '
        'SebagaiStatus
        '
        Me.SebagaiStatus.Name = "SebagaiStatus"
        Me.SebagaiStatus.Size = New System.Drawing.Size(20, 29)
        Me.SebagaiStatus.Text = "-"
        '
        'sinkron_stat
        '
        Me.sinkron_stat.Name = "sinkron_stat"
        Me.sinkron_stat.Size = New System.Drawing.Size(20, 29)
        Me.sinkron_stat.Text = "-"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.MintCream
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripDropDownButton1, Me.ToolStripButton2, Me.ReturBeliBtn, Me.ToolStripSeparator1, Me.ToolStripButton4, Me.PengeluaranToolStrip, Me.ToolStripSeparator2, Me.PeriodeToolStrip, Me.TutupKasirToolStrip, Me.ToolStripSeparator5, Me.RepackBtn, Me.ToolStripSeparator3, Me.CekDropBox_TS, Me.InfoMutasi_TS, Me.ToolStripButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 40)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1209, 31)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(127, 28)
        Me.ToolStripButton1.Text = "Master Barang"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(91, 28)
        Me.ToolStripButton2.Text = "Pembelian"
        '
        'ReturBeliBtn
        '
        Me.ReturBeliBtn.Image = CType(resources.GetObject("ReturBeliBtn.Image"), System.Drawing.Image)
        Me.ReturBeliBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ReturBeliBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReturBeliBtn.Name = "ReturBeliBtn"
        Me.ReturBeliBtn.Size = New System.Drawing.Size(122, 28)
        Me.ReturBeliBtn.Text = "Retur Pembelian"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(87, 28)
        Me.ToolStripButton4.Text = "Penjualan"
        '
        'PengeluaranToolStrip
        '
        Me.PengeluaranToolStrip.Image = CType(resources.GetObject("PengeluaranToolStrip.Image"), System.Drawing.Image)
        Me.PengeluaranToolStrip.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PengeluaranToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PengeluaranToolStrip.Name = "PengeluaranToolStrip"
        Me.PengeluaranToolStrip.Size = New System.Drawing.Size(129, 28)
        Me.PengeluaranToolStrip.Text = "Pengeluaran Kasir"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'PeriodeToolStrip
        '
        Me.PeriodeToolStrip.Image = CType(resources.GetObject("PeriodeToolStrip.Image"), System.Drawing.Image)
        Me.PeriodeToolStrip.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PeriodeToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PeriodeToolStrip.Name = "PeriodeToolStrip"
        Me.PeriodeToolStrip.Size = New System.Drawing.Size(103, 28)
        Me.PeriodeToolStrip.Text = "Periode Kasir"
        '
        'TutupKasirToolStrip
        '
        Me.TutupKasirToolStrip.Image = CType(resources.GetObject("TutupKasirToolStrip.Image"), System.Drawing.Image)
        Me.TutupKasirToolStrip.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TutupKasirToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TutupKasirToolStrip.Name = "TutupKasirToolStrip"
        Me.TutupKasirToolStrip.Size = New System.Drawing.Size(95, 28)
        Me.TutupKasirToolStrip.Text = "Tutup Kasir"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 31)
        '
        'RepackBtn
        '
        Me.RepackBtn.Image = CType(resources.GetObject("RepackBtn.Image"), System.Drawing.Image)
        Me.RepackBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RepackBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RepackBtn.Name = "RepackBtn"
        Me.RepackBtn.Size = New System.Drawing.Size(73, 28)
        Me.RepackBtn.Text = "Repack"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 31)
        '
        'CekDropBox_TS
        '
        Me.CekDropBox_TS.Image = CType(resources.GetObject("CekDropBox_TS.Image"), System.Drawing.Image)
        Me.CekDropBox_TS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CekDropBox_TS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CekDropBox_TS.Name = "CekDropBox_TS"
        Me.CekDropBox_TS.Size = New System.Drawing.Size(103, 28)
        Me.CekDropBox_TS.Text = "Cek DropBox"
        '
        'InfoMutasi_TS
        '
        Me.InfoMutasi_TS.Image = CType(resources.GetObject("InfoMutasi_TS.Image"), System.Drawing.Image)
        Me.InfoMutasi_TS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InfoMutasi_TS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.InfoMutasi_TS.Name = "InfoMutasi_TS"
        Me.InfoMutasi_TS.Size = New System.Drawing.Size(110, 28)
        Me.InfoMutasi_TS.Text = "Terima Mutasi"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'DGFilter
        '
        Me.DGFilter.AllowUserToAddRows = False
        Me.DGFilter.AllowUserToDeleteRows = False
        Me.DGFilter.AllowUserToOrderColumns = True
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGFilter.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGFilter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGFilter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DGFilter.Location = New System.Drawing.Point(0, 192)
        Me.DGFilter.MultiSelect = False
        Me.DGFilter.Name = "DGFilter"
        Me.DGFilter.ReadOnly = True
        Me.DGFilter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGFilter.Size = New System.Drawing.Size(1209, 365)
        Me.DGFilter.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.AutoEnter = TextBox_Ver1.TextBoxEnter.Blank
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.FormatNumber = False
        Me.TextBox1.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.TextBox1.GotFocusForecolor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(0, 163)
        Me.TextBox1.LostFocusBackcolor = System.Drawing.Color.White
        Me.TextBox1.LostFocusForeColor = System.Drawing.Color.Black
        Me.TextBox1.MouseGone = System.Drawing.Color.White
        Me.TextBox1.MouseGoneForeColor = System.Drawing.Color.Black
        Me.TextBox1.MouseOver = System.Drawing.Color.AliceBlue
        Me.TextBox1.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(1209, 29)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextBoxType = TextBox_Ver1.TextBoxTypeOps.TextNumber
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 71)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1209, 92)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 71)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnRefresh1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DGMutasi)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Btn_Refresh2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DGVHis)
        Me.SplitContainer1.Size = New System.Drawing.Size(1209, 92)
        Me.SplitContainer1.SplitterDistance = 593
        Me.SplitContainer1.TabIndex = 13
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(472, 53)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Tampil Lebih Banyak"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnRefresh1
        '
        Me.btnRefresh1.Location = New System.Drawing.Point(504, 24)
        Me.btnRefresh1.Name = "btnRefresh1"
        Me.btnRefresh1.Size = New System.Drawing.Size(86, 23)
        Me.btnRefresh1.TabIndex = 3
        Me.btnRefresh1.Text = "Refresh"
        Me.btnRefresh1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(500, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Data Mutasi"
        '
        'DGMutasi
        '
        Me.DGMutasi.AllowUserToAddRows = False
        Me.DGMutasi.AllowUserToDeleteRows = False
        Me.DGMutasi.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGMutasi.BackgroundColor = System.Drawing.Color.Aquamarine
        Me.DGMutasi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGMutasi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGMutasi.Location = New System.Drawing.Point(0, 0)
        Me.DGMutasi.MultiSelect = False
        Me.DGMutasi.Name = "DGMutasi"
        Me.DGMutasi.ReadOnly = True
        Me.DGMutasi.Size = New System.Drawing.Size(593, 92)
        Me.DGMutasi.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(490, 53)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(122, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Tampil Lebih Banyak"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Btn_Refresh2
        '
        Me.Btn_Refresh2.Location = New System.Drawing.Point(526, 24)
        Me.Btn_Refresh2.Name = "Btn_Refresh2"
        Me.Btn_Refresh2.Size = New System.Drawing.Size(86, 23)
        Me.Btn_Refresh2.TabIndex = 4
        Me.Btn_Refresh2.Text = "Refresh"
        Me.Btn_Refresh2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Coral
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(454, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Data Sync MasterBrg"
        '
        'DGVHis
        '
        Me.DGVHis.AllowUserToAddRows = False
        Me.DGVHis.AllowUserToDeleteRows = False
        Me.DGVHis.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGVHis.BackgroundColor = System.Drawing.Color.Bisque
        Me.DGVHis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVHis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGVHis.Location = New System.Drawing.Point(0, 0)
        Me.DGVHis.MultiSelect = False
        Me.DGVHis.Name = "DGVHis"
        Me.DGVHis.ReadOnly = True
        Me.DGVHis.Size = New System.Drawing.Size(612, 92)
        Me.DGVHis.TabIndex = 0
        '
        'FSWmaster
        '
        Me.FSWmaster.EnableRaisingEvents = True
        Me.FSWmaster.Filter = "*.xml"
        Me.FSWmaster.SynchronizingObject = Me
        '
        'FSWMutasi
        '
        Me.FSWMutasi.EnableRaisingEvents = True
        Me.FSWMutasi.Filter = "mutasi*.xml"
        Me.FSWMutasi.SynchronizingObject = Me
        '
        'TimerSync
        '
        Me.TimerSync.Interval = 30000
        '
        'BW_Check
        '
        Me.BW_Check.WorkerReportsProgress = True
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(65, 28)
        Me.ToolStripButton3.Text = "Update"
        '
        'MDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1209, 591)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DGFilter)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DGFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DGMutasi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVHis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSWmaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSWMutasi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RubahPasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tgl_kom As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UserAktif As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents IP_text As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents MatikanAplikasiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DGFilter As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As TextBox_Ver1.TextBoxDavid
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrinterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaftarStokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaporanSinkronisasiStokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PenjualanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaporanPenjualanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OmzetPenjualanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RekapPenjualanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LaporanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PeriodeToolStrip As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShortCutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RepackBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents TutupKasirToolStrip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PengeluaranToolStrip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SebagaiStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SinkronStokManuaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServerSinkronToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DGVHis As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FSWmaster As System.IO.FileSystemWatcher
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DGMutasi As System.Windows.Forms.DataGridView
    Friend WithEvents MutasiBarangToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FSWMutasi As System.IO.FileSystemWatcher
    Friend WithEvents ReturBeliBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents SyncStokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StokMinusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OmzetCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogutKasirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CetakBarcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupRestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerSync As System.Windows.Forms.Timer
    Friend WithEvents HistoryCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AturLokasiStokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BW_Check As System.ComponentModel.BackgroundWorker
    Friend WithEvents sinkron_stat As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnRefresh1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Refresh2 As System.Windows.Forms.Button
    Friend WithEvents CekStokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ReStokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InfoMutasi_TS As System.Windows.Forms.ToolStripButton
    Friend WithEvents MutasiKeTokoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MutasiAntarGudangToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CekDropBox_TS As System.Windows.Forms.ToolStripButton
    Friend WithEvents CekSelisihStokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TutupKasirForm
    Inherits Syncfusion.Windows.Forms.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TutupKasirForm))
        Me.TanggalTxt = New TextBox_Ver1.TextBoxDavid()
        Me.userIDTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.simpan_btn = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.JumlahAwalKasTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SetoranTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TotalTransaksiTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NoPeriodeTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SisaUntukKas = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Selisih = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TotalKeluarTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SeharusnyaTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.JumlahAwalKasTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetoranTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalTransaksiTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SisaUntukKas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Selisih, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalKeluarTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeharusnyaTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TanggalTxt
        '
        Me.TanggalTxt.BackColor = System.Drawing.Color.White
        Me.TanggalTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TanggalTxt.Enabled = False
        Me.TanggalTxt.ForeColor = System.Drawing.Color.Black
        Me.TanggalTxt.FormatNumber = False
        Me.TanggalTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.TanggalTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.TanggalTxt.Location = New System.Drawing.Point(498, 82)
        Me.TanggalTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.TanggalTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.TanggalTxt.MouseGone = System.Drawing.Color.White
        Me.TanggalTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.TanggalTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.TanggalTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.TanggalTxt.Name = "TanggalTxt"
        Me.TanggalTxt.Size = New System.Drawing.Size(199, 25)
        Me.TanggalTxt.TabIndex = 53
        Me.TanggalTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Standard
        '
        'userIDTxt
        '
        Me.userIDTxt.BackColor = System.Drawing.Color.White
        Me.userIDTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.userIDTxt.Enabled = False
        Me.userIDTxt.ForeColor = System.Drawing.Color.Black
        Me.userIDTxt.FormatNumber = False
        Me.userIDTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.userIDTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.userIDTxt.Location = New System.Drawing.Point(28, 51)
        Me.userIDTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.userIDTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.userIDTxt.MouseGone = System.Drawing.Color.White
        Me.userIDTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.userIDTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.userIDTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.userIDTxt.Name = "userIDTxt"
        Me.userIDTxt.Size = New System.Drawing.Size(271, 25)
        Me.userIDTxt.TabIndex = 51
        Me.userIDTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Standard
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Panel1.Controls.Add(Me.simpan_btn)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 399)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(723, 66)
        Me.Panel1.TabIndex = 57
        '
        'simpan_btn
        '
        Me.simpan_btn.BackColor = System.Drawing.Color.White
        Me.simpan_btn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.simpan_btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.simpan_btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.simpan_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.simpan_btn.ForeColor = System.Drawing.Color.Black
        Me.simpan_btn.Image = CType(resources.GetObject("simpan_btn.Image"), System.Drawing.Image)
        Me.simpan_btn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.simpan_btn.Location = New System.Drawing.Point(389, 13)
        Me.simpan_btn.Name = "simpan_btn"
        Me.simpan_btn.Size = New System.Drawing.Size(135, 41)
        Me.simpan_btn.TabIndex = 3
        Me.simpan_btn.Text = "&Tutup Kasir"
        Me.simpan_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.simpan_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.simpan_btn.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(530, 13)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(167, 41)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "  &Batal Tutup Kasir"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = False
        '
        'JumlahAwalKasTxt
        '
        Me.JumlahAwalKasTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.JumlahAwalKasTxt.BeforeTouchSize = New System.Drawing.Size(327, 34)
        Me.JumlahAwalKasTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JumlahAwalKasTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JumlahAwalKasTxt.Enabled = False
        Me.JumlahAwalKasTxt.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumlahAwalKasTxt.Location = New System.Drawing.Point(29, 155)
        Me.JumlahAwalKasTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.JumlahAwalKasTxt.Name = "JumlahAwalKasTxt"
        Me.JumlahAwalKasTxt.NullString = ""
        Me.JumlahAwalKasTxt.RemoveDecimalZeros = True
        Me.JumlahAwalKasTxt.Size = New System.Drawing.Size(326, 34)
        Me.JumlahAwalKasTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.JumlahAwalKasTxt.TabIndex = 55
        Me.JumlahAwalKasTxt.Text = "Rp0"
        Me.JumlahAwalKasTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(385, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 19)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Tanggal Periode"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 19)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "User ID"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 28)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Jumlah Kas  Awal"
        '
        'SetoranTxt
        '
        Me.SetoranTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.SetoranTxt.BeforeTouchSize = New System.Drawing.Size(327, 34)
        Me.SetoranTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SetoranTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SetoranTxt.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetoranTxt.Location = New System.Drawing.Point(389, 155)
        Me.SetoranTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.SetoranTxt.Name = "SetoranTxt"
        Me.SetoranTxt.NullString = ""
        Me.SetoranTxt.RemoveDecimalZeros = True
        Me.SetoranTxt.Size = New System.Drawing.Size(308, 34)
        Me.SetoranTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.SetoranTxt.TabIndex = 0
        Me.SetoranTxt.Text = "Rp0"
        Me.SetoranTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(384, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(146, 28)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Jumlah Setoran"
        '
        'TotalTransaksiTxt
        '
        Me.TotalTransaksiTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalTransaksiTxt.BeforeTouchSize = New System.Drawing.Size(327, 34)
        Me.TotalTransaksiTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalTransaksiTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TotalTransaksiTxt.Enabled = False
        Me.TotalTransaksiTxt.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTransaksiTxt.Location = New System.Drawing.Point(29, 221)
        Me.TotalTransaksiTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalTransaksiTxt.Name = "TotalTransaksiTxt"
        Me.TotalTransaksiTxt.NullString = ""
        Me.TotalTransaksiTxt.RemoveDecimalZeros = True
        Me.TotalTransaksiTxt.Size = New System.Drawing.Size(326, 34)
        Me.TotalTransaksiTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.TotalTransaksiTxt.TabIndex = 61
        Me.TotalTransaksiTxt.Text = "Rp0"
        Me.TotalTransaksiTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(195, 28)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Total Nilai Transaksi  "
        '
        'NoPeriodeTxt
        '
        Me.NoPeriodeTxt.BackColor = System.Drawing.Color.White
        Me.NoPeriodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoPeriodeTxt.Enabled = False
        Me.NoPeriodeTxt.ForeColor = System.Drawing.Color.Black
        Me.NoPeriodeTxt.FormatNumber = False
        Me.NoPeriodeTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.NoPeriodeTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.NoPeriodeTxt.Location = New System.Drawing.Point(389, 51)
        Me.NoPeriodeTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.NoPeriodeTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.NoPeriodeTxt.MouseGone = System.Drawing.Color.White
        Me.NoPeriodeTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.NoPeriodeTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.NoPeriodeTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.NoPeriodeTxt.Name = "NoPeriodeTxt"
        Me.NoPeriodeTxt.Size = New System.Drawing.Size(308, 25)
        Me.NoPeriodeTxt.TabIndex = 62
        Me.NoPeriodeTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Standard
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(385, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 19)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "No. Periode"
        '
        'SisaUntukKas
        '
        Me.SisaUntukKas.BackGroundColor = System.Drawing.SystemColors.Window
        Me.SisaUntukKas.BeforeTouchSize = New System.Drawing.Size(327, 34)
        Me.SisaUntukKas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SisaUntukKas.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SisaUntukKas.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SisaUntukKas.Location = New System.Drawing.Point(389, 359)
        Me.SisaUntukKas.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.SisaUntukKas.Name = "SisaUntukKas"
        Me.SisaUntukKas.NullString = ""
        Me.SisaUntukKas.RemoveDecimalZeros = True
        Me.SisaUntukKas.Size = New System.Drawing.Size(308, 34)
        Me.SisaUntukKas.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.SisaUntukKas.TabIndex = 1
        Me.SisaUntukKas.Text = "Rp0"
        Me.SisaUntukKas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SisaUntukKas.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(384, 330)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 28)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "Sisa Untuk Kas"
        Me.Label7.Visible = False
        '
        'Selisih
        '
        Me.Selisih.BackGroundColor = System.Drawing.SystemColors.Window
        Me.Selisih.BeforeTouchSize = New System.Drawing.Size(327, 34)
        Me.Selisih.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Selisih.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Selisih.Enabled = False
        Me.Selisih.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Selisih.Location = New System.Drawing.Point(389, 221)
        Me.Selisih.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Selisih.Name = "Selisih"
        Me.Selisih.NullString = ""
        Me.Selisih.RemoveDecimalZeros = True
        Me.Selisih.Size = New System.Drawing.Size(308, 34)
        Me.Selisih.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.Selisih.TabIndex = 66
        Me.Selisih.Text = "Rp0"
        Me.Selisih.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(384, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 28)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "Sisa Kasir"
        '
        'TotalKeluarTxt
        '
        Me.TotalKeluarTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalKeluarTxt.BeforeTouchSize = New System.Drawing.Size(327, 34)
        Me.TotalKeluarTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalKeluarTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TotalKeluarTxt.Enabled = False
        Me.TotalKeluarTxt.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalKeluarTxt.Location = New System.Drawing.Point(28, 293)
        Me.TotalKeluarTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalKeluarTxt.Name = "TotalKeluarTxt"
        Me.TotalKeluarTxt.NullString = ""
        Me.TotalKeluarTxt.RemoveDecimalZeros = True
        Me.TotalKeluarTxt.Size = New System.Drawing.Size(327, 34)
        Me.TotalKeluarTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.TotalKeluarTxt.TabIndex = 69
        Me.TotalKeluarTxt.Text = "Rp0"
        Me.TotalKeluarTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 262)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(216, 28)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "Total Pengeluaran Kasir"
        '
        'SeharusnyaTxt
        '
        Me.SeharusnyaTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.SeharusnyaTxt.BeforeTouchSize = New System.Drawing.Size(327, 34)
        Me.SeharusnyaTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeharusnyaTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SeharusnyaTxt.Enabled = False
        Me.SeharusnyaTxt.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeharusnyaTxt.Location = New System.Drawing.Point(28, 359)
        Me.SeharusnyaTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.SeharusnyaTxt.Name = "SeharusnyaTxt"
        Me.SeharusnyaTxt.NullString = ""
        Me.SeharusnyaTxt.RemoveDecimalZeros = True
        Me.SeharusnyaTxt.Size = New System.Drawing.Size(327, 34)
        Me.SeharusnyaTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.SeharusnyaTxt.TabIndex = 71
        Me.SeharusnyaTxt.Text = "Rp0"
        Me.SeharusnyaTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(24, 328)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 28)
        Me.Label10.TabIndex = 70
        Me.Label10.Text = "Total Seharusnya"
        '
        'TutupKasirForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 465)
        Me.Controls.Add(Me.SeharusnyaTxt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TotalKeluarTxt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Selisih)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.SisaUntukKas)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.NoPeriodeTxt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TotalTransaksiTxt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.SetoranTxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TanggalTxt)
        Me.Controls.Add(Me.userIDTxt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.JumlahAwalKasTxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "TutupKasirForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Tutupan Kasir"
        Me.Panel1.ResumeLayout(False)
        CType(Me.JumlahAwalKasTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetoranTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalTransaksiTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SisaUntukKas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Selisih, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalKeluarTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeharusnyaTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TanggalTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents userIDTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Panel1 As Panel
    Friend WithEvents simpan_btn As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents JumlahAwalKasTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents SetoranTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TotalTransaksiTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents NoPeriodeTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label6 As Label
    Friend WithEvents SisaUntukKas As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Selisih As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TotalKeluarTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents SeharusnyaTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label10 As Label
End Class

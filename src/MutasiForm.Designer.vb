<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MutasiForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MutasiForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HargaBeliTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.P2Txt = New System.Windows.Forms.TextBox()
        Me.DiskonTxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.P1Txt = New System.Windows.Forms.TextBox()
        Me.EcerTxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NamaBarangTXT = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.InfoBeliBtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PembelianBtn = New System.Windows.Forms.Button()
        Me.UserPeriodeBtn = New System.Windows.Forms.Button()
        Me.NomerNotaTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.HapusItem = New System.Windows.Forms.Button()
        Me.Radio1 = New System.Windows.Forms.RadioButton()
        Me.TanggalNotaDT = New System.Windows.Forms.DateTimePicker()
        Me.Radio2 = New System.Windows.Forms.RadioButton()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hargabeli = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lokasi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_value = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KeteranganNotaTXT = New TextBox_Ver1.TextBoxDavid()
        Me.CustomerNotaTXT = New TextBox_Ver1.TextBoxDavid()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Radio3 = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.QtyTxt = New Syncfusion.Windows.Forms.Tools.DoubleTextBox()
        Me.SatuanTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KodeBarangTXT = New TextBox_Ver1.TextBoxDavid()
        Me.StokTXT = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.DGStok = New System.Windows.Forms.DataGridView()
        CType(Me.NamaBarangTXT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.QtyTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatuanTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StokTXT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGStok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HargaBeliTxt
        '
        Me.HargaBeliTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.Disable
        Me.HargaBeliTxt.BackColor = System.Drawing.Color.White
        Me.HargaBeliTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HargaBeliTxt.ForeColor = System.Drawing.Color.Black
        Me.HargaBeliTxt.FormatNumber = False
        Me.HargaBeliTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.HargaBeliTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.HargaBeliTxt.Location = New System.Drawing.Point(194, 141)
        Me.HargaBeliTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.HargaBeliTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.HargaBeliTxt.Margin = New System.Windows.Forms.Padding(2)
        Me.HargaBeliTxt.MouseGone = System.Drawing.Color.White
        Me.HargaBeliTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.HargaBeliTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.HargaBeliTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.HargaBeliTxt.Name = "HargaBeliTxt"
        Me.HargaBeliTxt.Size = New System.Drawing.Size(57, 25)
        Me.HargaBeliTxt.TabIndex = 44
        Me.HargaBeliTxt.Text = "1"
        Me.HargaBeliTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HargaBeliTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Regular
        Me.HargaBeliTxt.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 143)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 19)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Qty"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 57)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 19)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Nama"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(245, 22)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 19)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "[F3- Pencarian]"
        '
        'P2Txt
        '
        Me.P2Txt.Location = New System.Drawing.Point(1222, 21)
        Me.P2Txt.Name = "P2Txt"
        Me.P2Txt.Size = New System.Drawing.Size(100, 25)
        Me.P2Txt.TabIndex = 59
        Me.P2Txt.Visible = False
        '
        'DiskonTxt
        '
        Me.DiskonTxt.Location = New System.Drawing.Point(1116, 21)
        Me.DiskonTxt.Name = "DiskonTxt"
        Me.DiskonTxt.Size = New System.Drawing.Size(100, 25)
        Me.DiskonTxt.TabIndex = 53
        Me.DiskonTxt.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 19)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Keterangan"
        '
        'P1Txt
        '
        Me.P1Txt.Location = New System.Drawing.Point(993, 18)
        Me.P1Txt.Name = "P1Txt"
        Me.P1Txt.Size = New System.Drawing.Size(100, 25)
        Me.P1Txt.TabIndex = 52
        Me.P1Txt.Visible = False
        '
        'EcerTxt
        '
        Me.EcerTxt.Location = New System.Drawing.Point(881, 15)
        Me.EcerTxt.Name = "EcerTxt"
        Me.EcerTxt.Size = New System.Drawing.Size(100, 25)
        Me.EcerTxt.TabIndex = 50
        Me.EcerTxt.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 19)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Operator"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 19)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Tanggal"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 19)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "No. Mutasi"
        '
        'NamaBarangTXT
        '
        Me.NamaBarangTXT.BeforeTouchSize = New System.Drawing.Size(91, 25)
        Me.NamaBarangTXT.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.NamaBarangTXT.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.NamaBarangTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NamaBarangTXT.Enabled = False
        Me.NamaBarangTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NamaBarangTXT.Location = New System.Drawing.Point(98, 53)
        Me.NamaBarangTXT.Name = "NamaBarangTXT"
        Me.NamaBarangTXT.Size = New System.Drawing.Size(248, 31)
        Me.NamaBarangTXT.TabIndex = 1
        Me.NamaBarangTXT.ThemeName = "Default"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 20)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 19)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Kode Barang"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.InfoBeliBtn)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.PembelianBtn)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox4.Location = New System.Drawing.Point(0, 455)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1343, 66)
        Me.GroupBox4.TabIndex = 51
        Me.GroupBox4.TabStop = False
        '
        'InfoBeliBtn
        '
        Me.InfoBeliBtn.BackColor = System.Drawing.Color.White
        Me.InfoBeliBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.InfoBeliBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.InfoBeliBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.InfoBeliBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBeliBtn.ForeColor = System.Drawing.Color.Black
        Me.InfoBeliBtn.Image = CType(resources.GetObject("InfoBeliBtn.Image"), System.Drawing.Image)
        Me.InfoBeliBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InfoBeliBtn.Location = New System.Drawing.Point(377, 17)
        Me.InfoBeliBtn.Name = "InfoBeliBtn"
        Me.InfoBeliBtn.Size = New System.Drawing.Size(126, 41)
        Me.InfoBeliBtn.TabIndex = 12
        Me.InfoBeliBtn.Text = "  Info Mutasi"
        Me.InfoBeliBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InfoBeliBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.InfoBeliBtn.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(289, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 41)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Close"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(201, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 41)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Reset"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PembelianBtn
        '
        Me.PembelianBtn.BackColor = System.Drawing.Color.White
        Me.PembelianBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PembelianBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PembelianBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PembelianBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PembelianBtn.ForeColor = System.Drawing.Color.Black
        Me.PembelianBtn.Image = CType(resources.GetObject("PembelianBtn.Image"), System.Drawing.Image)
        Me.PembelianBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PembelianBtn.Location = New System.Drawing.Point(12, 17)
        Me.PembelianBtn.Name = "PembelianBtn"
        Me.PembelianBtn.Size = New System.Drawing.Size(182, 41)
        Me.PembelianBtn.TabIndex = 9
        Me.PembelianBtn.Text = "Simpan Data Mutasi"
        Me.PembelianBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PembelianBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PembelianBtn.UseVisualStyleBackColor = False
        '
        'UserPeriodeBtn
        '
        Me.UserPeriodeBtn.BackColor = System.Drawing.Color.White
        Me.UserPeriodeBtn.Enabled = False
        Me.UserPeriodeBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.UserPeriodeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.UserPeriodeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.UserPeriodeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserPeriodeBtn.ForeColor = System.Drawing.Color.Black
        Me.UserPeriodeBtn.Image = CType(resources.GetObject("UserPeriodeBtn.Image"), System.Drawing.Image)
        Me.UserPeriodeBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UserPeriodeBtn.Location = New System.Drawing.Point(4, 9)
        Me.UserPeriodeBtn.Name = "UserPeriodeBtn"
        Me.UserPeriodeBtn.Size = New System.Drawing.Size(127, 41)
        Me.UserPeriodeBtn.TabIndex = 49
        Me.UserPeriodeBtn.Text = "Reset"
        Me.UserPeriodeBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.UserPeriodeBtn.UseVisualStyleBackColor = False
        '
        'NomerNotaTxt
        '
        Me.NomerNotaTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.Disable
        Me.NomerNotaTxt.BackColor = System.Drawing.Color.White
        Me.NomerNotaTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomerNotaTxt.Enabled = False
        Me.NomerNotaTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomerNotaTxt.ForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.FormatNumber = False
        Me.NomerNotaTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.NomerNotaTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.NomerNotaTxt.Location = New System.Drawing.Point(92, 59)
        Me.NomerNotaTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.NomerNotaTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.MouseGone = System.Drawing.Color.White
        Me.NomerNotaTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.NomerNotaTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.NomerNotaTxt.Name = "NomerNotaTxt"
        Me.NomerNotaTxt.Size = New System.Drawing.Size(249, 31)
        Me.NomerNotaTxt.TabIndex = 45
        Me.NomerNotaTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Regular
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(511, -6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(310, 46)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "Buat Mutasi Barang"
        '
        'HapusItem
        '
        Me.HapusItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HapusItem.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.HapusItem.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.HapusItem.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.HapusItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HapusItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HapusItem.ForeColor = System.Drawing.Color.White
        Me.HapusItem.Image = CType(resources.GetObject("HapusItem.Image"), System.Drawing.Image)
        Me.HapusItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HapusItem.Location = New System.Drawing.Point(4, 230)
        Me.HapusItem.Name = "HapusItem"
        Me.HapusItem.Size = New System.Drawing.Size(83, 41)
        Me.HapusItem.TabIndex = 61
        Me.HapusItem.Text = "  Hapus"
        Me.HapusItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HapusItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HapusItem.UseVisualStyleBackColor = False
        '
        'Radio1
        '
        Me.Radio1.AutoSize = True
        Me.Radio1.Checked = True
        Me.Radio1.Location = New System.Drawing.Point(6, 31)
        Me.Radio1.Name = "Radio1"
        Me.Radio1.Size = New System.Drawing.Size(98, 23)
        Me.Radio1.TabIndex = 2
        Me.Radio1.TabStop = True
        Me.Radio1.Text = "Lokasi Toko"
        Me.Radio1.UseVisualStyleBackColor = True
        '
        'TanggalNotaDT
        '
        Me.TanggalNotaDT.Enabled = False
        Me.TanggalNotaDT.Location = New System.Drawing.Point(92, 103)
        Me.TanggalNotaDT.Name = "TanggalNotaDT"
        Me.TanggalNotaDT.Size = New System.Drawing.Size(200, 25)
        Me.TanggalNotaDT.TabIndex = 46
        '
        'Radio2
        '
        Me.Radio2.AutoSize = True
        Me.Radio2.Location = New System.Drawing.Point(6, 60)
        Me.Radio2.Name = "Radio2"
        Me.Radio2.Size = New System.Drawing.Size(112, 23)
        Me.Radio2.TabIndex = 0
        Me.Radio2.Text = "Lokasi Rumah"
        Me.Radio2.UseVisualStyleBackColor = True
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column7, Me.Column9, Me.hargabeli, Me.Column6, Me.c_lokasi, Me.c_value})
        Me.DGV.Location = New System.Drawing.Point(4, 277)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(1326, 172)
        Me.DGV.TabIndex = 54
        '
        'Column10
        '
        Me.Column10.HeaderText = "No."
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 50
        '
        'Column1
        '
        Me.Column1.HeaderText = "Kode Barang"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 150
        '
        'Column2
        '
        Me.Column2.HeaderText = "Nama Barang"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 400
        '
        'Column3
        '
        Me.Column3.HeaderText = "Satuan"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 80
        '
        'Column4
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column4.HeaderText = "QTY"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 80
        '
        'Column5
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column5.HeaderText = "@Harga"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Visible = False
        '
        'Column7
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column7.HeaderText = "Diskon1(%)"
        Me.Column7.Name = "Column7"
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Visible = False
        '
        'Column9
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column9.HeaderText = "Jumlah Uang"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Visible = False
        Me.Column9.Width = 250
        '
        'hargabeli
        '
        Me.hargabeli.HeaderText = "Column11"
        Me.hargabeli.Name = "hargabeli"
        Me.hargabeli.Visible = False
        '
        'Column6
        '
        Me.Column6.HeaderText = "Lokasi"
        Me.Column6.Name = "Column6"
        Me.Column6.Visible = False
        '
        'c_lokasi
        '
        Me.c_lokasi.HeaderText = "c_lokasi"
        Me.c_lokasi.Name = "c_lokasi"
        '
        'c_value
        '
        Me.c_value.HeaderText = "c_value"
        Me.c_value.Name = "c_value"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.KeteranganNotaTXT)
        Me.GroupBox1.Controls.Add(Me.CustomerNotaTXT)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 182)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        '
        'KeteranganNotaTXT
        '
        Me.KeteranganNotaTXT.AutoEnter = TextBox_Ver1.TextBoxEnter.Disable
        Me.KeteranganNotaTXT.BackColor = System.Drawing.Color.White
        Me.KeteranganNotaTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeteranganNotaTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeteranganNotaTXT.ForeColor = System.Drawing.Color.Black
        Me.KeteranganNotaTXT.FormatNumber = False
        Me.KeteranganNotaTXT.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KeteranganNotaTXT.GotFocusForecolor = System.Drawing.Color.Black
        Me.KeteranganNotaTXT.Location = New System.Drawing.Point(88, 131)
        Me.KeteranganNotaTXT.LostFocusBackcolor = System.Drawing.Color.White
        Me.KeteranganNotaTXT.LostFocusForeColor = System.Drawing.Color.Black
        Me.KeteranganNotaTXT.MouseGone = System.Drawing.Color.White
        Me.KeteranganNotaTXT.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KeteranganNotaTXT.MouseOver = System.Drawing.Color.AliceBlue
        Me.KeteranganNotaTXT.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KeteranganNotaTXT.Name = "KeteranganNotaTXT"
        Me.KeteranganNotaTXT.Size = New System.Drawing.Size(249, 31)
        Me.KeteranganNotaTXT.TabIndex = 2
        Me.KeteranganNotaTXT.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Regular
        '
        'CustomerNotaTXT
        '
        Me.CustomerNotaTXT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CustomerNotaTXT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CustomerNotaTXT.AutoEnter = TextBox_Ver1.TextBoxEnter.Disable
        Me.CustomerNotaTXT.BackColor = System.Drawing.Color.White
        Me.CustomerNotaTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerNotaTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNotaTXT.ForeColor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.FormatNumber = False
        Me.CustomerNotaTXT.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.CustomerNotaTXT.GotFocusForecolor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.Location = New System.Drawing.Point(88, 92)
        Me.CustomerNotaTXT.LostFocusBackcolor = System.Drawing.Color.White
        Me.CustomerNotaTXT.LostFocusForeColor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.MouseGone = System.Drawing.Color.White
        Me.CustomerNotaTXT.MouseGoneForeColor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.MouseOver = System.Drawing.Color.AliceBlue
        Me.CustomerNotaTXT.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.CustomerNotaTXT.Name = "CustomerNotaTXT"
        Me.CustomerNotaTXT.ReadOnly = True
        Me.CustomerNotaTXT.Size = New System.Drawing.Size(249, 31)
        Me.CustomerNotaTXT.TabIndex = 1
        Me.CustomerNotaTXT.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Regular
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.BurlyWood
        Me.GroupBox3.Controls.Add(Me.Radio1)
        Me.GroupBox3.Controls.Add(Me.Radio3)
        Me.GroupBox3.Controls.Add(Me.Radio2)
        Me.GroupBox3.Location = New System.Drawing.Point(360, 46)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(130, 182)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tujuan Mutasi"
        '
        'Radio3
        '
        Me.Radio3.AutoSize = True
        Me.Radio3.Location = New System.Drawing.Point(6, 89)
        Me.Radio3.Name = "Radio3"
        Me.Radio3.Size = New System.Drawing.Size(118, 23)
        Me.Radio3.TabIndex = 1
        Me.Radio3.Text = "Lokasi Gudang"
        Me.Radio3.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 104)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 19)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Stok"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.QtyTxt)
        Me.GroupBox2.Controls.Add(Me.SatuanTxt)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.KodeBarangTXT)
        Me.GroupBox2.Controls.Add(Me.StokTXT)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.HargaBeliTxt)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.NamaBarangTXT)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(496, 46)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(382, 182)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        '
        'QtyTxt
        '
        Me.QtyTxt.AccessibilityEnabled = True
        Me.QtyTxt.BeforeTouchSize = New System.Drawing.Size(91, 25)
        Me.QtyTxt.DoubleValue = 1.0R
        Me.QtyTxt.HideTrailingZeros = False
        Me.QtyTxt.Location = New System.Drawing.Point(98, 141)
        Me.QtyTxt.Name = "QtyTxt"
        Me.QtyTxt.ReadOnly = True
        Me.QtyTxt.Size = New System.Drawing.Size(91, 25)
        Me.QtyTxt.TabIndex = 47
        Me.QtyTxt.Text = "1,00"
        Me.QtyTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QtyTxt.ThemeName = "Default"
        '
        'SatuanTxt
        '
        Me.SatuanTxt.BeforeTouchSize = New System.Drawing.Size(91, 25)
        Me.SatuanTxt.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.SatuanTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SatuanTxt.Enabled = False
        Me.SatuanTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SatuanTxt.Location = New System.Drawing.Point(241, 97)
        Me.SatuanTxt.Name = "SatuanTxt"
        Me.SatuanTxt.Size = New System.Drawing.Size(69, 31)
        Me.SatuanTxt.TabIndex = 45
        Me.SatuanTxt.ThemeName = "Default"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(185, 103)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 19)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Satuan"
        '
        'KodeBarangTXT
        '
        Me.KodeBarangTXT.AutoEnter = TextBox_Ver1.TextBoxEnter.Enable
        Me.KodeBarangTXT.BackColor = System.Drawing.Color.White
        Me.KodeBarangTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KodeBarangTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KodeBarangTXT.ForeColor = System.Drawing.Color.Black
        Me.KodeBarangTXT.FormatNumber = False
        Me.KodeBarangTXT.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KodeBarangTXT.GotFocusForecolor = System.Drawing.Color.Black
        Me.KodeBarangTXT.Location = New System.Drawing.Point(98, 16)
        Me.KodeBarangTXT.LostFocusBackcolor = System.Drawing.Color.White
        Me.KodeBarangTXT.LostFocusForeColor = System.Drawing.Color.Black
        Me.KodeBarangTXT.MouseGone = System.Drawing.Color.White
        Me.KodeBarangTXT.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KodeBarangTXT.MouseOver = System.Drawing.Color.AliceBlue
        Me.KodeBarangTXT.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KodeBarangTXT.Name = "KodeBarangTXT"
        Me.KodeBarangTXT.Size = New System.Drawing.Size(142, 31)
        Me.KodeBarangTXT.TabIndex = 0
        Me.KodeBarangTXT.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Decimal
        '
        'StokTXT
        '
        Me.StokTXT.BeforeTouchSize = New System.Drawing.Size(91, 25)
        Me.StokTXT.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.StokTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StokTXT.Enabled = False
        Me.StokTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StokTXT.Location = New System.Drawing.Point(98, 98)
        Me.StokTXT.Name = "StokTXT"
        Me.StokTXT.Size = New System.Drawing.Size(69, 31)
        Me.StokTXT.TabIndex = 2
        Me.StokTXT.ThemeName = "Default"
        '
        'DGStok
        '
        Me.DGStok.AllowUserToAddRows = False
        Me.DGStok.AllowUserToDeleteRows = False
        Me.DGStok.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGStok.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGStok.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGStok.Location = New System.Drawing.Point(881, 46)
        Me.DGStok.Name = "DGStok"
        Me.DGStok.Size = New System.Drawing.Size(441, 182)
        Me.DGStok.TabIndex = 63
        '
        'MutasiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1343, 521)
        Me.Controls.Add(Me.DGStok)
        Me.Controls.Add(Me.P2Txt)
        Me.Controls.Add(Me.DiskonTxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.P1Txt)
        Me.Controls.Add(Me.EcerTxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.UserPeriodeBtn)
        Me.Controls.Add(Me.NomerNotaTxt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.HapusItem)
        Me.Controls.Add(Me.TanggalNotaDT)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "MutasiForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mutasi Barang"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NamaBarangTXT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.QtyTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatuanTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StokTXT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGStok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HargaBeliTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents P2Txt As TextBox
    Friend WithEvents DiskonTxt As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents P1Txt As TextBox
    Friend WithEvents EcerTxt As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents NamaBarangTXT As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label7 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents InfoBeliBtn As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents PembelianBtn As Button
    Friend WithEvents UserPeriodeBtn As Button
    Friend WithEvents NomerNotaTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label9 As Label
    Friend WithEvents HapusItem As Button
    Friend WithEvents Radio1 As RadioButton
    Friend WithEvents TanggalNotaDT As DateTimePicker
    Friend WithEvents Radio2 As RadioButton
    Friend WithEvents DGV As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents KeteranganNotaTXT As TextBox_Ver1.TextBoxDavid
    Friend WithEvents CustomerNotaTXT As TextBox_Ver1.TextBoxDavid
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Radio3 As RadioButton
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents KodeBarangTXT As TextBox_Ver1.TextBoxDavid
    Friend WithEvents StokTXT As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents SatuanTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label10 As Label
    Friend WithEvents DGStok As DataGridView
    Friend WithEvents QtyTxt As Syncfusion.Windows.Forms.Tools.DoubleTextBox
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents hargabeli As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents c_lokasi As DataGridViewTextBoxColumn
    Friend WithEvents c_value As DataGridViewTextBoxColumn
End Class

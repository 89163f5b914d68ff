<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MutasiGudangFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MutasiGudangFrm))
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lokasi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_value = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KeteranganNotaTXT = New TextBox_Ver1.TextBoxDavid()
        Me.CustomerNotaTXT = New TextBox_Ver1.TextBoxDavid()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.QtyTxt = New Syncfusion.Windows.Forms.Tools.DoubleTextBox()
        Me.SatuanTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KodeBarangTXT = New TextBox_Ver1.TextBoxDavid()
        Me.StokTXT = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.HargaBeliTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NamaBarangTXT = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.P2Txt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.NomerNotaTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TanggalNotaDT = New System.Windows.Forms.DateTimePicker()
        Me.asalCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.tujuanCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.InfoBeliBtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PembelianBtn = New System.Windows.Forms.Button()
        Me.UserPeriodeBtn = New System.Windows.Forms.Button()
        Me.HapusItem = New System.Windows.Forms.Button()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.QtyTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatuanTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StokTXT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NamaBarangTXT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.asalCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tujuanCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column6, Me.c_lokasi, Me.c_value})
        Me.DGV.Location = New System.Drawing.Point(5, 280)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(1205, 292)
        Me.DGV.TabIndex = 74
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
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle47
        Me.Column4.HeaderText = "QTY"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 80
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
        Me.GroupBox1.Location = New System.Drawing.Point(5, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 182)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        '
        'KeteranganNotaTXT
        '
        Me.KeteranganNotaTXT.AutoEnter = TextBox_Ver1.TextBoxEnter.Enabled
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
        Me.KeteranganNotaTXT.TextBoxType = TextBox_Ver1.TextBoxTypeOps.TextBoxDefault
        '
        'CustomerNotaTXT
        '
        Me.CustomerNotaTXT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CustomerNotaTXT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CustomerNotaTXT.AutoEnter = TextBox_Ver1.TextBoxEnter.Enabled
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
        Me.CustomerNotaTXT.TextBoxType = TextBox_Ver1.TextBoxTypeOps.TextBoxDefault
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(332, 104)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 15)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Stok Asal"
        Me.Label8.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.GroupBox2.Location = New System.Drawing.Point(377, 79)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(713, 152)
        Me.GroupBox2.TabIndex = 68
        Me.GroupBox2.TabStop = False
        '
        'QtyTxt
        '
        Me.QtyTxt.BeforeTouchSize = New System.Drawing.Size(130, 23)
        Me.QtyTxt.DoubleValue = 1.0R
        Me.QtyTxt.Location = New System.Drawing.Point(98, 95)
        Me.QtyTxt.Name = "QtyTxt"
        Me.QtyTxt.Size = New System.Drawing.Size(130, 23)
        Me.QtyTxt.TabIndex = 47
        Me.QtyTxt.Text = "1,00"
        Me.QtyTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QtyTxt.ThemeName = "Default"
        '
        'SatuanTxt
        '
        Me.SatuanTxt.BeforeTouchSize = New System.Drawing.Size(130, 23)
        Me.SatuanTxt.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.SatuanTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SatuanTxt.Enabled = False
        Me.SatuanTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SatuanTxt.Location = New System.Drawing.Point(567, 97)
        Me.SatuanTxt.Name = "SatuanTxt"
        Me.SatuanTxt.Size = New System.Drawing.Size(69, 31)
        Me.SatuanTxt.TabIndex = 45
        Me.SatuanTxt.ThemeName = "Default"
        Me.SatuanTxt.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(511, 103)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 15)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Satuan"
        Me.Label10.Visible = False
        '
        'KodeBarangTXT
        '
        Me.KodeBarangTXT.AutoEnter = TextBox_Ver1.TextBoxEnter.Disabled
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
        Me.KodeBarangTXT.TextBoxType = TextBox_Ver1.TextBoxTypeOps.TextBoxSplitLeft
        '
        'StokTXT
        '
        Me.StokTXT.BeforeTouchSize = New System.Drawing.Size(130, 23)
        Me.StokTXT.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.StokTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StokTXT.Enabled = False
        Me.StokTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StokTXT.Location = New System.Drawing.Point(424, 98)
        Me.StokTXT.Name = "StokTXT"
        Me.StokTXT.Size = New System.Drawing.Size(69, 31)
        Me.StokTXT.TabIndex = 2
        Me.StokTXT.ThemeName = "Default"
        Me.StokTXT.Visible = False
        '
        'HargaBeliTxt
        '
        Me.HargaBeliTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.Enabled
        Me.HargaBeliTxt.BackColor = System.Drawing.Color.White
        Me.HargaBeliTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HargaBeliTxt.ForeColor = System.Drawing.Color.Black
        Me.HargaBeliTxt.FormatNumber = False
        Me.HargaBeliTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.HargaBeliTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.HargaBeliTxt.Location = New System.Drawing.Point(233, 95)
        Me.HargaBeliTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.HargaBeliTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.HargaBeliTxt.Margin = New System.Windows.Forms.Padding(2)
        Me.HargaBeliTxt.MouseGone = System.Drawing.Color.White
        Me.HargaBeliTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.HargaBeliTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.HargaBeliTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.HargaBeliTxt.Name = "HargaBeliTxt"
        Me.HargaBeliTxt.Size = New System.Drawing.Size(57, 23)
        Me.HargaBeliTxt.TabIndex = 44
        Me.HargaBeliTxt.Text = "1"
        Me.HargaBeliTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HargaBeliTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.TextBoxDefault
        Me.HargaBeliTxt.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 98)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 15)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Qty"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 57)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 15)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Nama"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(245, 22)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 15)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "[F3- Pencarian]"
        '
        'NamaBarangTXT
        '
        Me.NamaBarangTXT.BeforeTouchSize = New System.Drawing.Size(130, 23)
        Me.NamaBarangTXT.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.NamaBarangTXT.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.NamaBarangTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NamaBarangTXT.Enabled = False
        Me.NamaBarangTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NamaBarangTXT.Location = New System.Drawing.Point(98, 53)
        Me.NamaBarangTXT.Name = "NamaBarangTXT"
        Me.NamaBarangTXT.Size = New System.Drawing.Size(594, 31)
        Me.NamaBarangTXT.TabIndex = 1
        Me.NamaBarangTXT.ThemeName = "Default"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 20)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 15)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Kode Barang"
        '
        'P2Txt
        '
        Me.P2Txt.Location = New System.Drawing.Point(1223, 24)
        Me.P2Txt.Name = "P2Txt"
        Me.P2Txt.Size = New System.Drawing.Size(100, 23)
        Me.P2Txt.TabIndex = 79
        Me.P2Txt.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 186)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "Keterangan"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 15)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Operator"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 15)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Tanggal"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "No. Mutasi"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.InfoBeliBtn)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.PembelianBtn)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox4.Location = New System.Drawing.Point(0, 580)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1222, 66)
        Me.GroupBox4.TabIndex = 71
        Me.GroupBox4.TabStop = False
        '
        'NomerNotaTxt
        '
        Me.NomerNotaTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.Enabled
        Me.NomerNotaTxt.BackColor = System.Drawing.Color.White
        Me.NomerNotaTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomerNotaTxt.Enabled = False
        Me.NomerNotaTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomerNotaTxt.ForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.FormatNumber = False
        Me.NomerNotaTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.NomerNotaTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.NomerNotaTxt.Location = New System.Drawing.Point(93, 62)
        Me.NomerNotaTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.NomerNotaTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.MouseGone = System.Drawing.Color.White
        Me.NomerNotaTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.NomerNotaTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.NomerNotaTxt.Name = "NomerNotaTxt"
        Me.NomerNotaTxt.Size = New System.Drawing.Size(249, 31)
        Me.NomerNotaTxt.TabIndex = 65
        Me.NomerNotaTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.TextBoxDefault
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(758, 1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(452, 46)
        Me.Label9.TabIndex = 81
        Me.Label9.Text = "Mutasi Barang Antar Gudang"
        '
        'TanggalNotaDT
        '
        Me.TanggalNotaDT.Enabled = False
        Me.TanggalNotaDT.Location = New System.Drawing.Point(93, 106)
        Me.TanggalNotaDT.Name = "TanggalNotaDT"
        Me.TanggalNotaDT.Size = New System.Drawing.Size(200, 23)
        Me.TanggalNotaDT.TabIndex = 66
        '
        'asalCombo
        '
        Me.asalCombo.BackColor = System.Drawing.Color.White
        Me.asalCombo.BeforeTouchSize = New System.Drawing.Size(121, 23)
        Me.asalCombo.Location = New System.Drawing.Point(475, 55)
        Me.asalCombo.Name = "asalCombo"
        Me.asalCombo.Size = New System.Drawing.Size(121, 23)
        Me.asalCombo.Style = CType(8, Syncfusion.Windows.Forms.VisualStyle)
        Me.asalCombo.TabIndex = 83
        Me.asalCombo.ThemeName = "Metro"
        '
        'tujuanCombo
        '
        Me.tujuanCombo.BackColor = System.Drawing.Color.White
        Me.tujuanCombo.BeforeTouchSize = New System.Drawing.Size(121, 23)
        Me.tujuanCombo.Location = New System.Drawing.Point(692, 55)
        Me.tujuanCombo.Name = "tujuanCombo"
        Me.tujuanCombo.Size = New System.Drawing.Size(121, 23)
        Me.tujuanCombo.Style = CType(8, Syncfusion.Windows.Forms.VisualStyle)
        Me.tujuanCombo.TabIndex = 84
        Me.tujuanCombo.ThemeName = "Metro"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(383, 57)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 15)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = "Asal Lokasi"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(607, 57)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 15)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Tujuan Lokasi"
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
        Me.UserPeriodeBtn.Location = New System.Drawing.Point(5, 12)
        Me.UserPeriodeBtn.Name = "UserPeriodeBtn"
        Me.UserPeriodeBtn.Size = New System.Drawing.Size(127, 41)
        Me.UserPeriodeBtn.TabIndex = 69
        Me.UserPeriodeBtn.Text = "Reset"
        Me.UserPeriodeBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.UserPeriodeBtn.UseVisualStyleBackColor = False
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
        Me.HapusItem.Location = New System.Drawing.Point(5, 233)
        Me.HapusItem.Name = "HapusItem"
        Me.HapusItem.Size = New System.Drawing.Size(83, 41)
        Me.HapusItem.TabIndex = 80
        Me.HapusItem.Text = "  Hapus"
        Me.HapusItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HapusItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HapusItem.UseVisualStyleBackColor = False
        '
        'MutasiGudangFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1222, 646)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tujuanCombo)
        Me.Controls.Add(Me.asalCombo)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.P2Txt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.UserPeriodeBtn)
        Me.Controls.Add(Me.NomerNotaTxt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.HapusItem)
        Me.Controls.Add(Me.TanggalNotaDT)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "MutasiGudangFrm"
        Me.Text = "Mutasi Antar Gudang"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.QtyTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatuanTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StokTXT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NamaBarangTXT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.asalCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tujuanCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents KeteranganNotaTXT As TextBox_Ver1.TextBoxDavid
    Friend WithEvents CustomerNotaTXT As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents QtyTxt As Syncfusion.Windows.Forms.Tools.DoubleTextBox
    Friend WithEvents SatuanTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label10 As Label
    Friend WithEvents KodeBarangTXT As TextBox_Ver1.TextBoxDavid
    Friend WithEvents StokTXT As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents HargaBeliTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents NamaBarangTXT As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label7 As Label
    Friend WithEvents P2Txt As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents InfoBeliBtn As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents PembelianBtn As Button
    Friend WithEvents UserPeriodeBtn As Button
    Friend WithEvents NomerNotaTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label9 As Label
    Friend WithEvents HapusItem As Button
    Friend WithEvents TanggalNotaDT As DateTimePicker
    Friend WithEvents asalCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents tujuanCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents c_lokasi As DataGridViewTextBoxColumn
    Friend WithEvents c_value As DataGridViewTextBoxColumn
End Class

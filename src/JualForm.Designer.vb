<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class JualForm
    Inherits Syncfusion.Windows.Forms.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JualForm))
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.PaneEdit = New System.Windows.Forms.Panel()
        Me.EditRadio4 = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.EditRadio3 = New System.Windows.Forms.RadioButton()
        Me.EditRadio2 = New System.Windows.Forms.RadioButton()
        Me.EditRadio1 = New System.Windows.Forms.RadioButton()
        Me.EditNamaLabel = New System.Windows.Forms.Label()
        Me.EditKodeLabel = New System.Windows.Forms.Label()
        Me.NomerNotaTxt = New TextBox_Ver1.TextBoxDavid()
        Me.TanggalNotaDT = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EcerTxt = New System.Windows.Forms.TextBox()
        Me.P1Txt = New System.Windows.Forms.TextBox()
        Me.DiskonTxt = New System.Windows.Forms.TextBox()
        Me.P2Txt = New System.Windows.Forms.TextBox()
        Me.CustomerNotaTXT = New TextBox_Ver1.TextBoxDavid()
        Me.P1Radio = New System.Windows.Forms.RadioButton()
        Me.P2Radio = New System.Windows.Forms.RadioButton()
        Me.ecerRadio = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.KasPeriodeAktif = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.InfoJualBtn = New System.Windows.Forms.Button()
        Me.PembayaranBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LoadPendingBtn = New System.Windows.Forms.Button()
        Me.PendingBtn = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.nopending = New System.Windows.Forms.TextBox()
        Me.JumlahzoomTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.PotonganTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.BiayaKirimTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.TotalTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.JumlahNotaTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HargaBeliTxt = New TextBox_Ver1.TextBoxDavid()
        Me.NamaBarangTXT = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.StokTXT = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.satuantxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.KodeBarangTXT = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.HapusItem = New System.Windows.Forms.Button()
        Me.UserPeriodeBtn = New System.Windows.Forms.Button()
        Me.PeriodeBtn = New System.Windows.Forms.Button()
        Me.SatuanBarangTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.QtyTxt = New Syncfusion.Windows.Forms.Tools.DoubleTextBox()
        Me.nopending2 = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.P3Radio = New System.Windows.Forms.RadioButton()
        Me.P3Txt = New System.Windows.Forms.TextBox()
        Me.cUrut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cNama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.hargabeli = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CReturStok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaneEdit.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.JumlahzoomTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PotonganTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BiayaKirimTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JumlahNotaTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NamaBarangTXT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StokTXT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodeBarangTXT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatuanBarangTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QtyTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nopending2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cUrut, Me.Column1, Me.cNama, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.hargabeli, Me.CReturStok})
        Me.DGV.Location = New System.Drawing.Point(0, 201)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(1364, 227)
        Me.DGV.TabIndex = 20
        '
        'PaneEdit
        '
        Me.PaneEdit.BackColor = System.Drawing.Color.AntiqueWhite
        Me.PaneEdit.Controls.Add(Me.EditRadio4)
        Me.PaneEdit.Controls.Add(Me.Button5)
        Me.PaneEdit.Controls.Add(Me.Button1)
        Me.PaneEdit.Controls.Add(Me.EditRadio3)
        Me.PaneEdit.Controls.Add(Me.EditRadio2)
        Me.PaneEdit.Controls.Add(Me.EditRadio1)
        Me.PaneEdit.Controls.Add(Me.EditNamaLabel)
        Me.PaneEdit.Controls.Add(Me.EditKodeLabel)
        Me.PaneEdit.Location = New System.Drawing.Point(862, 217)
        Me.PaneEdit.Name = "PaneEdit"
        Me.PaneEdit.Size = New System.Drawing.Size(340, 193)
        Me.PaneEdit.TabIndex = 23
        Me.PaneEdit.Visible = False
        '
        'EditRadio4
        '
        Me.EditRadio4.AutoSize = True
        Me.EditRadio4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditRadio4.ForeColor = System.Drawing.Color.DarkRed
        Me.EditRadio4.Location = New System.Drawing.Point(18, 141)
        Me.EditRadio4.Name = "EditRadio4"
        Me.EditRadio4.Size = New System.Drawing.Size(101, 23)
        Me.EditRadio4.TabIndex = 39
        Me.EditRadio4.Text = "Harga Ecer"
        Me.EditRadio4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(285, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(41, 41)
        Me.Button5.TabIndex = 38
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = False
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
        Me.Button1.Location = New System.Drawing.Point(233, 103)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 41)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Update"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'EditRadio3
        '
        Me.EditRadio3.AutoSize = True
        Me.EditRadio3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditRadio3.ForeColor = System.Drawing.Color.DarkRed
        Me.EditRadio3.Location = New System.Drawing.Point(18, 112)
        Me.EditRadio3.Name = "EditRadio3"
        Me.EditRadio3.Size = New System.Drawing.Size(90, 23)
        Me.EditRadio3.TabIndex = 36
        Me.EditRadio3.Text = "Harga P3"
        Me.EditRadio3.UseVisualStyleBackColor = True
        '
        'EditRadio2
        '
        Me.EditRadio2.AutoSize = True
        Me.EditRadio2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditRadio2.ForeColor = System.Drawing.Color.DarkRed
        Me.EditRadio2.Location = New System.Drawing.Point(18, 83)
        Me.EditRadio2.Name = "EditRadio2"
        Me.EditRadio2.Size = New System.Drawing.Size(90, 23)
        Me.EditRadio2.TabIndex = 35
        Me.EditRadio2.Text = "Harga P2"
        Me.EditRadio2.UseVisualStyleBackColor = True
        '
        'EditRadio1
        '
        Me.EditRadio1.AutoSize = True
        Me.EditRadio1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditRadio1.ForeColor = System.Drawing.Color.DarkRed
        Me.EditRadio1.Location = New System.Drawing.Point(18, 54)
        Me.EditRadio1.Name = "EditRadio1"
        Me.EditRadio1.Size = New System.Drawing.Size(90, 23)
        Me.EditRadio1.TabIndex = 34
        Me.EditRadio1.Text = "Harga P1"
        Me.EditRadio1.UseVisualStyleBackColor = True
        '
        'EditNamaLabel
        '
        Me.EditNamaLabel.AutoSize = True
        Me.EditNamaLabel.Location = New System.Drawing.Point(14, 32)
        Me.EditNamaLabel.Name = "EditNamaLabel"
        Me.EditNamaLabel.Size = New System.Drawing.Size(57, 19)
        Me.EditNamaLabel.TabIndex = 1
        Me.EditNamaLabel.Text = "Label14"
        '
        'EditKodeLabel
        '
        Me.EditKodeLabel.AutoSize = True
        Me.EditKodeLabel.Location = New System.Drawing.Point(14, 13)
        Me.EditKodeLabel.Name = "EditKodeLabel"
        Me.EditKodeLabel.Size = New System.Drawing.Size(57, 19)
        Me.EditKodeLabel.TabIndex = 0
        Me.EditKodeLabel.Text = "Label14"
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
        Me.NomerNotaTxt.Location = New System.Drawing.Point(96, 66)
        Me.NomerNotaTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.NomerNotaTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.MouseGone = System.Drawing.Color.White
        Me.NomerNotaTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.NomerNotaTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.NomerNotaTxt.Name = "NomerNotaTxt"
        Me.NomerNotaTxt.Size = New System.Drawing.Size(249, 31)
        Me.NomerNotaTxt.TabIndex = 22
        Me.NomerNotaTxt.TabStop = False
        Me.NomerNotaTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.All
        '
        'TanggalNotaDT
        '
        Me.TanggalNotaDT.Enabled = False
        Me.TanggalNotaDT.Location = New System.Drawing.Point(96, 101)
        Me.TanggalNotaDT.Name = "TanggalNotaDT"
        Me.TanggalNotaDT.Size = New System.Drawing.Size(200, 25)
        Me.TanggalNotaDT.TabIndex = 1
        Me.TanggalNotaDT.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 19)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "No. Nota"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 19)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Tanggal"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 19)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Customer"
        '
        'EcerTxt
        '
        Me.EcerTxt.Location = New System.Drawing.Point(770, 25)
        Me.EcerTxt.Name = "EcerTxt"
        Me.EcerTxt.Size = New System.Drawing.Size(100, 25)
        Me.EcerTxt.TabIndex = 9
        Me.EcerTxt.Visible = False
        '
        'P1Txt
        '
        Me.P1Txt.Location = New System.Drawing.Point(881, 25)
        Me.P1Txt.Name = "P1Txt"
        Me.P1Txt.Size = New System.Drawing.Size(100, 25)
        Me.P1Txt.TabIndex = 11
        Me.P1Txt.Visible = False
        '
        'DiskonTxt
        '
        Me.DiskonTxt.Location = New System.Drawing.Point(1095, 25)
        Me.DiskonTxt.Name = "DiskonTxt"
        Me.DiskonTxt.Size = New System.Drawing.Size(100, 25)
        Me.DiskonTxt.TabIndex = 12
        Me.DiskonTxt.Visible = False
        '
        'P2Txt
        '
        Me.P2Txt.Location = New System.Drawing.Point(989, 25)
        Me.P2Txt.Name = "P2Txt"
        Me.P2Txt.Size = New System.Drawing.Size(100, 25)
        Me.P2Txt.TabIndex = 36
        Me.P2Txt.Visible = False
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
        Me.CustomerNotaTXT.Location = New System.Drawing.Point(178, 131)
        Me.CustomerNotaTXT.LostFocusBackcolor = System.Drawing.Color.White
        Me.CustomerNotaTXT.LostFocusForeColor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.MouseGone = System.Drawing.Color.White
        Me.CustomerNotaTXT.MouseGoneForeColor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.MouseOver = System.Drawing.Color.AliceBlue
        Me.CustomerNotaTXT.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.CustomerNotaTXT.Name = "CustomerNotaTXT"
        Me.CustomerNotaTXT.Size = New System.Drawing.Size(167, 31)
        Me.CustomerNotaTXT.TabIndex = 1
        Me.CustomerNotaTXT.TextBoxType = TextBox_Ver1.TextBoxTypeOps.All
        '
        'P1Radio
        '
        Me.P1Radio.AutoSize = True
        Me.P1Radio.BackColor = System.Drawing.Color.Transparent
        Me.P1Radio.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1Radio.ForeColor = System.Drawing.Color.DarkRed
        Me.P1Radio.Location = New System.Drawing.Point(364, 45)
        Me.P1Radio.Name = "P1Radio"
        Me.P1Radio.Size = New System.Drawing.Size(98, 23)
        Me.P1Radio.TabIndex = 4
        Me.P1Radio.Text = "Harga P1  "
        Me.P1Radio.UseVisualStyleBackColor = False
        '
        'P2Radio
        '
        Me.P2Radio.AutoSize = True
        Me.P2Radio.BackColor = System.Drawing.Color.Transparent
        Me.P2Radio.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2Radio.ForeColor = System.Drawing.Color.DarkRed
        Me.P2Radio.Location = New System.Drawing.Point(364, 74)
        Me.P2Radio.Name = "P2Radio"
        Me.P2Radio.Size = New System.Drawing.Size(98, 23)
        Me.P2Radio.TabIndex = 3
        Me.P2Radio.Text = "Harga P2  "
        Me.P2Radio.UseVisualStyleBackColor = False
        '
        'ecerRadio
        '
        Me.ecerRadio.AutoSize = True
        Me.ecerRadio.BackColor = System.Drawing.Color.Transparent
        Me.ecerRadio.Checked = True
        Me.ecerRadio.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ecerRadio.ForeColor = System.Drawing.Color.DarkRed
        Me.ecerRadio.Location = New System.Drawing.Point(364, 135)
        Me.ecerRadio.Name = "ecerRadio"
        Me.ecerRadio.Size = New System.Drawing.Size(101, 23)
        Me.ecerRadio.TabIndex = 2
        Me.ecerRadio.TabStop = True
        Me.ecerRadio.Text = "Harga Ecer"
        Me.ecerRadio.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.KasPeriodeAktif)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.InfoJualBtn)
        Me.GroupBox4.Controls.Add(Me.PembayaranBtn)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.LoadPendingBtn)
        Me.GroupBox4.Controls.Add(Me.PendingBtn)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox4.Location = New System.Drawing.Point(0, 578)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1364, 69)
        Me.GroupBox4.TabIndex = 42
        Me.GroupBox4.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(761, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 41)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "His. Harga"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = False
        '
        'KasPeriodeAktif
        '
        Me.KasPeriodeAktif.BackColor = System.Drawing.Color.White
        Me.KasPeriodeAktif.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.KasPeriodeAktif.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.KasPeriodeAktif.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.KasPeriodeAktif.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KasPeriodeAktif.ForeColor = System.Drawing.Color.Black
        Me.KasPeriodeAktif.Image = CType(resources.GetObject("KasPeriodeAktif.Image"), System.Drawing.Image)
        Me.KasPeriodeAktif.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.KasPeriodeAktif.Location = New System.Drawing.Point(459, 19)
        Me.KasPeriodeAktif.Name = "KasPeriodeAktif"
        Me.KasPeriodeAktif.Size = New System.Drawing.Size(145, 41)
        Me.KasPeriodeAktif.TabIndex = 43
        Me.KasPeriodeAktif.Text = "Kas Per Aktif"
        Me.KasPeriodeAktif.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.KasPeriodeAktif.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(330, 19)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(82, 41)
        Me.Button4.TabIndex = 42
        Me.Button4.Text = "Close"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4.UseVisualStyleBackColor = False
        '
        'InfoJualBtn
        '
        Me.InfoJualBtn.BackColor = System.Drawing.Color.White
        Me.InfoJualBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.InfoJualBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.InfoJualBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.InfoJualBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoJualBtn.ForeColor = System.Drawing.Color.Black
        Me.InfoJualBtn.Image = CType(resources.GetObject("InfoJualBtn.Image"), System.Drawing.Image)
        Me.InfoJualBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InfoJualBtn.Location = New System.Drawing.Point(610, 19)
        Me.InfoJualBtn.Name = "InfoJualBtn"
        Me.InfoJualBtn.Size = New System.Drawing.Size(145, 41)
        Me.InfoJualBtn.TabIndex = 41
        Me.InfoJualBtn.Text = "Info Penjualan"
        Me.InfoJualBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.InfoJualBtn.UseVisualStyleBackColor = False
        '
        'PembayaranBtn
        '
        Me.PembayaranBtn.BackColor = System.Drawing.Color.White
        Me.PembayaranBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PembayaranBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PembayaranBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PembayaranBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PembayaranBtn.ForeColor = System.Drawing.Color.Black
        Me.PembayaranBtn.Image = CType(resources.GetObject("PembayaranBtn.Image"), System.Drawing.Image)
        Me.PembayaranBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PembayaranBtn.Location = New System.Drawing.Point(8, 19)
        Me.PembayaranBtn.Name = "PembayaranBtn"
        Me.PembayaranBtn.Size = New System.Drawing.Size(228, 41)
        Me.PembayaranBtn.TabIndex = 7
        Me.PembayaranBtn.Text = "Pembayaran dan Preview [F6]"
        Me.PembayaranBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PembayaranBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PembayaranBtn.UseVisualStyleBackColor = False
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
        Me.Button2.Location = New System.Drawing.Point(242, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 41)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Reset"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LoadPendingBtn
        '
        Me.LoadPendingBtn.BackColor = System.Drawing.Color.White
        Me.LoadPendingBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.LoadPendingBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LoadPendingBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LoadPendingBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadPendingBtn.ForeColor = System.Drawing.Color.Black
        Me.LoadPendingBtn.Image = CType(resources.GetObject("LoadPendingBtn.Image"), System.Drawing.Image)
        Me.LoadPendingBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LoadPendingBtn.Location = New System.Drawing.Point(1095, 19)
        Me.LoadPendingBtn.Name = "LoadPendingBtn"
        Me.LoadPendingBtn.Size = New System.Drawing.Size(176, 41)
        Me.LoadPendingBtn.TabIndex = 40
        Me.LoadPendingBtn.Text = "Load Pending (0) [F9]"
        Me.LoadPendingBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LoadPendingBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.LoadPendingBtn.UseVisualStyleBackColor = False
        '
        'PendingBtn
        '
        Me.PendingBtn.BackColor = System.Drawing.Color.White
        Me.PendingBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PendingBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PendingBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PendingBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PendingBtn.ForeColor = System.Drawing.Color.Black
        Me.PendingBtn.Image = CType(resources.GetObject("PendingBtn.Image"), System.Drawing.Image)
        Me.PendingBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PendingBtn.Location = New System.Drawing.Point(878, 19)
        Me.PendingBtn.Name = "PendingBtn"
        Me.PendingBtn.Size = New System.Drawing.Size(211, 41)
        Me.PendingBtn.TabIndex = 4
        Me.PendingBtn.Text = "Pending Transaksi  [F8]"
        Me.PendingBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PendingBtn.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(967, 113)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(345, 72)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "PENJUALAN"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.nopending)
        Me.GroupBox2.Controls.Add(Me.JumlahzoomTxt)
        Me.GroupBox2.Controls.Add(Me.PotonganTxt)
        Me.GroupBox2.Controls.Add(Me.BiayaKirimTxt)
        Me.GroupBox2.Controls.Add(Me.TotalTxt)
        Me.GroupBox2.Controls.Add(Me.JumlahNotaTxt)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.Location = New System.Drawing.Point(0, 434)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1364, 144)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        '
        'nopending
        '
        Me.nopending.Location = New System.Drawing.Point(50, 15)
        Me.nopending.Name = "nopending"
        Me.nopending.Size = New System.Drawing.Size(100, 25)
        Me.nopending.TabIndex = 64
        Me.nopending.Visible = False
        '
        'JumlahzoomTxt
        '
        Me.JumlahzoomTxt.AccessibilityEnabled = True
        Me.JumlahzoomTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JumlahzoomTxt.BackGroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.JumlahzoomTxt.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.JumlahzoomTxt.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.JumlahzoomTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JumlahzoomTxt.CurrencyDecimalDigits = 0
        Me.JumlahzoomTxt.DecimalValue = CType(0US, Decimal)
        Me.JumlahzoomTxt.Enabled = False
        Me.JumlahzoomTxt.Font = New System.Drawing.Font("Segoe UI", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumlahzoomTxt.Location = New System.Drawing.Point(50, 51)
        Me.JumlahzoomTxt.Name = "JumlahzoomTxt"
        Me.JumlahzoomTxt.Size = New System.Drawing.Size(785, 78)
        Me.JumlahzoomTxt.TabIndex = 63
        Me.JumlahzoomTxt.TabStop = False
        Me.JumlahzoomTxt.Text = "Rp0"
        Me.JumlahzoomTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.JumlahzoomTxt.ThemeName = "Default"
        '
        'PotonganTxt
        '
        Me.PotonganTxt.AccessibilityEnabled = True
        Me.PotonganTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PotonganTxt.BackGroundColor = System.Drawing.Color.AntiqueWhite
        Me.PotonganTxt.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.PotonganTxt.CurrencyDecimalDigits = 0
        Me.PotonganTxt.DecimalValue = CType(0US, Decimal)
        Me.PotonganTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PotonganTxt.Location = New System.Drawing.Point(949, 75)
        Me.PotonganTxt.Name = "PotonganTxt"
        Me.PotonganTxt.Size = New System.Drawing.Size(281, 31)
        Me.PotonganTxt.TabIndex = 56
        Me.PotonganTxt.Text = "Rp0"
        Me.PotonganTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PotonganTxt.ThemeName = "Default"
        '
        'BiayaKirimTxt
        '
        Me.BiayaKirimTxt.AccessibilityEnabled = True
        Me.BiayaKirimTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BiayaKirimTxt.BackGroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BiayaKirimTxt.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.BiayaKirimTxt.CurrencyDecimalDigits = 0
        Me.BiayaKirimTxt.DecimalValue = CType(0US, Decimal)
        Me.BiayaKirimTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiayaKirimTxt.Location = New System.Drawing.Point(949, 43)
        Me.BiayaKirimTxt.Name = "BiayaKirimTxt"
        Me.BiayaKirimTxt.Size = New System.Drawing.Size(281, 31)
        Me.BiayaKirimTxt.TabIndex = 55
        Me.BiayaKirimTxt.TabStop = False
        Me.BiayaKirimTxt.Text = "Rp0"
        Me.BiayaKirimTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BiayaKirimTxt.ThemeName = "Default"
        '
        'TotalTxt
        '
        Me.TotalTxt.AccessibilityEnabled = True
        Me.TotalTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalTxt.BackGroundColor = System.Drawing.Color.LightGreen
        Me.TotalTxt.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.TotalTxt.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.TotalTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalTxt.CurrencyDecimalDigits = 0
        Me.TotalTxt.DecimalValue = CType(0US, Decimal)
        Me.TotalTxt.Enabled = False
        Me.TotalTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTxt.Location = New System.Drawing.Point(949, 107)
        Me.TotalTxt.Name = "TotalTxt"
        Me.TotalTxt.Size = New System.Drawing.Size(363, 31)
        Me.TotalTxt.TabIndex = 62
        Me.TotalTxt.TabStop = False
        Me.TotalTxt.Text = "Rp0"
        Me.TotalTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TotalTxt.ThemeName = "Default"
        '
        'JumlahNotaTxt
        '
        Me.JumlahNotaTxt.AccessibilityEnabled = True
        Me.JumlahNotaTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JumlahNotaTxt.BackGroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.JumlahNotaTxt.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.JumlahNotaTxt.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.JumlahNotaTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JumlahNotaTxt.CurrencyDecimalDigits = 0
        Me.JumlahNotaTxt.DecimalValue = CType(0US, Decimal)
        Me.JumlahNotaTxt.Enabled = False
        Me.JumlahNotaTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumlahNotaTxt.Location = New System.Drawing.Point(949, 11)
        Me.JumlahNotaTxt.Name = "JumlahNotaTxt"
        Me.JumlahNotaTxt.Size = New System.Drawing.Size(363, 31)
        Me.JumlahNotaTxt.TabIndex = 61
        Me.JumlahNotaTxt.TabStop = False
        Me.JumlahNotaTxt.Text = "Rp0"
        Me.JumlahNotaTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.JumlahNotaTxt.ThemeName = "Default"
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(858, 18)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 19)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Jumlah Nota"
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(858, 51)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 19)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "Biaya Kirim"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(858, 80)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 19)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "Potongan"
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(858, 110)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 19)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "Total"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(489, 135)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 19)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "QTY"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(491, 104)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 19)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "Nama"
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
        Me.HargaBeliTxt.Location = New System.Drawing.Point(913, 138)
        Me.HargaBeliTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.HargaBeliTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.HargaBeliTxt.Margin = New System.Windows.Forms.Padding(2)
        Me.HargaBeliTxt.MouseGone = System.Drawing.Color.White
        Me.HargaBeliTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.HargaBeliTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.HargaBeliTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.HargaBeliTxt.Name = "HargaBeliTxt"
        Me.HargaBeliTxt.Size = New System.Drawing.Size(57, 25)
        Me.HargaBeliTxt.TabIndex = 68
        Me.HargaBeliTxt.Text = "1"
        Me.HargaBeliTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HargaBeliTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.All
        Me.HargaBeliTxt.Visible = False
        '
        'NamaBarangTXT
        '
        Me.NamaBarangTXT.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.NamaBarangTXT.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.NamaBarangTXT.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.NamaBarangTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NamaBarangTXT.Enabled = False
        Me.NamaBarangTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NamaBarangTXT.Location = New System.Drawing.Point(585, 98)
        Me.NamaBarangTXT.Name = "NamaBarangTXT"
        Me.NamaBarangTXT.Size = New System.Drawing.Size(311, 31)
        Me.NamaBarangTXT.TabIndex = 100
        Me.NamaBarangTXT.TabStop = False
        Me.NamaBarangTXT.ThemeName = "Default"
        '
        'StokTXT
        '
        Me.StokTXT.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.StokTXT.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.StokTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StokTXT.Enabled = False
        Me.StokTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StokTXT.Location = New System.Drawing.Point(902, 98)
        Me.StokTXT.Name = "StokTXT"
        Me.StokTXT.Size = New System.Drawing.Size(109, 31)
        Me.StokTXT.TabIndex = 101
        Me.StokTXT.TabStop = False
        Me.StokTXT.ThemeName = "Default"
        '
        'BackgroundWorker1
        '
        '
        'satuantxt
        '
        Me.satuantxt.Location = New System.Drawing.Point(655, 25)
        Me.satuantxt.Name = "satuantxt"
        Me.satuantxt.Size = New System.Drawing.Size(100, 25)
        Me.satuantxt.TabIndex = 72
        Me.satuantxt.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(491, 72)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 19)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "Kode Barang"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(806, 72)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 19)
        Me.Label13.TabIndex = 73
        Me.Label13.Text = "[F3- Pencarian]"
        '
        'KodeBarangTXT
        '
        Me.KodeBarangTXT.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.KodeBarangTXT.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.KodeBarangTXT.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.KodeBarangTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KodeBarangTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KodeBarangTXT.Location = New System.Drawing.Point(583, 61)
        Me.KodeBarangTXT.Name = "KodeBarangTXT"
        Me.KodeBarangTXT.Size = New System.Drawing.Size(218, 31)
        Me.KodeBarangTXT.TabIndex = 5
        Me.KodeBarangTXT.ThemeName = "Default"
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
        Me.HapusItem.Location = New System.Drawing.Point(0, 154)
        Me.HapusItem.Name = "HapusItem"
        Me.HapusItem.Size = New System.Drawing.Size(83, 41)
        Me.HapusItem.TabIndex = 55
        Me.HapusItem.Text = "  Hapus"
        Me.HapusItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HapusItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HapusItem.UseVisualStyleBackColor = False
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
        Me.UserPeriodeBtn.Location = New System.Drawing.Point(145, 3)
        Me.UserPeriodeBtn.Name = "UserPeriodeBtn"
        Me.UserPeriodeBtn.Size = New System.Drawing.Size(127, 41)
        Me.UserPeriodeBtn.TabIndex = 8
        Me.UserPeriodeBtn.Text = "Reset"
        Me.UserPeriodeBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.UserPeriodeBtn.UseVisualStyleBackColor = False
        '
        'PeriodeBtn
        '
        Me.PeriodeBtn.BackColor = System.Drawing.Color.White
        Me.PeriodeBtn.Enabled = False
        Me.PeriodeBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PeriodeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PeriodeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PeriodeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PeriodeBtn.ForeColor = System.Drawing.Color.Black
        Me.PeriodeBtn.Image = CType(resources.GetObject("PeriodeBtn.Image"), System.Drawing.Image)
        Me.PeriodeBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PeriodeBtn.Location = New System.Drawing.Point(12, 3)
        Me.PeriodeBtn.Name = "PeriodeBtn"
        Me.PeriodeBtn.Size = New System.Drawing.Size(127, 41)
        Me.PeriodeBtn.TabIndex = 7
        Me.PeriodeBtn.Text = "Reset"
        Me.PeriodeBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.PeriodeBtn.UseVisualStyleBackColor = False
        '
        'SatuanBarangTxt
        '
        Me.SatuanBarangTxt.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.SatuanBarangTxt.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.SatuanBarangTxt.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.SatuanBarangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SatuanBarangTxt.Enabled = False
        Me.SatuanBarangTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SatuanBarangTxt.Location = New System.Drawing.Point(659, 132)
        Me.SatuanBarangTxt.Name = "SatuanBarangTxt"
        Me.SatuanBarangTxt.Size = New System.Drawing.Size(237, 31)
        Me.SatuanBarangTxt.TabIndex = 75
        Me.SatuanBarangTxt.ThemeName = "Default"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Bpk.", "Ibu.", "Toko.", "Sdra.", "Sdri."})
        Me.ComboBox1.Location = New System.Drawing.Point(96, 131)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(76, 31)
        Me.ComboBox1.TabIndex = 0
        '
        'QtyTxt
        '
        Me.QtyTxt.AccessibilityEnabled = True
        Me.QtyTxt.BackGroundColor = System.Drawing.Color.YellowGreen
        Me.QtyTxt.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.QtyTxt.DoubleValue = 1.0R
        Me.QtyTxt.HideTrailingZeros = False
        Me.QtyTxt.Location = New System.Drawing.Point(583, 138)
        Me.QtyTxt.Name = "QtyTxt"
        Me.QtyTxt.Size = New System.Drawing.Size(70, 25)
        Me.QtyTxt.TabIndex = 6
        Me.QtyTxt.Text = "1,00"
        Me.QtyTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.QtyTxt.ThemeName = "Default"
        '
        'nopending2
        '
        Me.nopending2.BeforeTouchSize = New System.Drawing.Size(70, 25)
        Me.nopending2.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.nopending2.BorderSides = System.Windows.Forms.Border3DSide.Bottom
        Me.nopending2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nopending2.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nopending2.Location = New System.Drawing.Point(364, 164)
        Me.nopending2.Name = "nopending2"
        Me.nopending2.Size = New System.Drawing.Size(218, 31)
        Me.nopending2.TabIndex = 102
        Me.nopending2.ThemeName = "Default"
        '
        'P3Radio
        '
        Me.P3Radio.AutoSize = True
        Me.P3Radio.BackColor = System.Drawing.Color.Transparent
        Me.P3Radio.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3Radio.ForeColor = System.Drawing.Color.DarkRed
        Me.P3Radio.Location = New System.Drawing.Point(364, 106)
        Me.P3Radio.Name = "P3Radio"
        Me.P3Radio.Size = New System.Drawing.Size(90, 23)
        Me.P3Radio.TabIndex = 103
        Me.P3Radio.Text = "Harga P3"
        Me.P3Radio.UseVisualStyleBackColor = False
        '
        'P3Txt
        '
        Me.P3Txt.Location = New System.Drawing.Point(1088, 74)
        Me.P3Txt.Name = "P3Txt"
        Me.P3Txt.Size = New System.Drawing.Size(100, 25)
        Me.P3Txt.TabIndex = 104
        Me.P3Txt.Visible = False
        '
        'cUrut
        '
        Me.cUrut.HeaderText = "No."
        Me.cUrut.Name = "cUrut"
        Me.cUrut.ReadOnly = True
        Me.cUrut.Width = 50
        '
        'Column1
        '
        Me.Column1.HeaderText = "Kode Barang"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 150
        '
        'cNama
        '
        Me.cNama.HeaderText = "Nama Barang"
        Me.cNama.Name = "cNama"
        Me.cNama.ReadOnly = True
        Me.cNama.Width = 400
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
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle45
        Me.Column4.HeaderText = "QTY"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column5
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Format = "N0"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle46
        Me.Column5.HeaderText = "@Harga"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "?"
        Me.Column6.Name = "Column6"
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.Width = 30
        '
        'Column7
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Format = "N0"
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle47
        Me.Column7.HeaderText = "Diskon1(%)"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column8
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Format = "N0"
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle48
        Me.Column8.HeaderText = "Diskon2(%)"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Format = "N0"
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle49
        Me.Column9.HeaderText = "Jumlah Uang"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 250
        '
        'hargabeli
        '
        Me.hargabeli.HeaderText = "Column11"
        Me.hargabeli.Name = "hargabeli"
        Me.hargabeli.Visible = False
        '
        'CReturStok
        '
        Me.CReturStok.HeaderText = "Column11"
        Me.CReturStok.Name = "CReturStok"
        Me.CReturStok.Visible = False
        '
        'JualForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1364, 647)
        Me.Controls.Add(Me.P3Txt)
        Me.Controls.Add(Me.P3Radio)
        Me.Controls.Add(Me.nopending2)
        Me.Controls.Add(Me.QtyTxt)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.SatuanBarangTxt)
        Me.Controls.Add(Me.KodeBarangTXT)
        Me.Controls.Add(Me.CustomerNotaTXT)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.P1Radio)
        Me.Controls.Add(Me.satuantxt)
        Me.Controls.Add(Me.P2Radio)
        Me.Controls.Add(Me.ecerRadio)
        Me.Controls.Add(Me.TanggalNotaDT)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.NomerNotaTxt)
        Me.Controls.Add(Me.HapusItem)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.HargaBeliTxt)
        Me.Controls.Add(Me.P2Txt)
        Me.Controls.Add(Me.NamaBarangTXT)
        Me.Controls.Add(Me.DiskonTxt)
        Me.Controls.Add(Me.StokTXT)
        Me.Controls.Add(Me.P1Txt)
        Me.Controls.Add(Me.UserPeriodeBtn)
        Me.Controls.Add(Me.EcerTxt)
        Me.Controls.Add(Me.PeriodeBtn)
        Me.Controls.Add(Me.PaneEdit)
        Me.Controls.Add(Me.DGV)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "JualForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Penjualan Barang"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaneEdit.ResumeLayout(False)
        Me.PaneEdit.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.JumlahzoomTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PotonganTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BiayaKirimTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JumlahNotaTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NamaBarangTXT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StokTXT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodeBarangTXT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatuanBarangTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QtyTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nopending2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV As DataGridView
    Friend WithEvents PaneEdit As Panel
    Friend WithEvents EditNamaLabel As Label
    Friend WithEvents EditKodeLabel As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents EditRadio3 As RadioButton
    Friend WithEvents EditRadio2 As RadioButton
    Friend WithEvents EditRadio1 As RadioButton
    Friend WithEvents NomerNotaTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents TanggalNotaDT As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PendingBtn As Button
    Friend WithEvents PembayaranBtn As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents PeriodeBtn As Button
    Friend WithEvents UserPeriodeBtn As Button
    Friend WithEvents EcerTxt As TextBox
    Friend WithEvents P1Txt As TextBox
    Friend WithEvents DiskonTxt As TextBox
    Friend WithEvents P2Txt As TextBox
    Friend WithEvents LoadPendingBtn As Button
    Friend WithEvents InfoJualBtn As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label14 As Label
    Friend WithEvents HapusItem As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents JumlahzoomTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents PotonganTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents BiayaKirimTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents TotalTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents JumlahNotaTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents HargaBeliTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents NamaBarangTXT As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents StokTXT As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Button4 As Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents P1Radio As RadioButton
    Friend WithEvents P2Radio As RadioButton
    Friend WithEvents ecerRadio As RadioButton
    Friend WithEvents CustomerNotaTXT As TextBox_Ver1.TextBoxDavid
    Friend WithEvents satuantxt As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents KasPeriodeAktif As Button
    Friend WithEvents KodeBarangTXT As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Button5 As Button
    Friend WithEvents nopending As TextBox
    Friend WithEvents SatuanBarangTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents QtyTxt As Syncfusion.Windows.Forms.Tools.DoubleTextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents nopending2 As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents P3Radio As RadioButton
    Friend WithEvents EditRadio4 As RadioButton
    Friend WithEvents P3Txt As TextBox
    Friend WithEvents cUrut As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents cNama As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewButtonColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents hargabeli As DataGridViewTextBoxColumn
    Friend WithEvents CReturStok As DataGridViewTextBoxColumn
End Class

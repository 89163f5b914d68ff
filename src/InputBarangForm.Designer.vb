<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InputBarangForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InputBarangForm))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SatuanBarangTxt = New TextBox_Ver1.TextBoxDavid()
        Me.KeteranganBarangTxt = New TextBox_Ver1.TextBoxDavid()
        Me.NamaBarangTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SimpanBtn = New System.Windows.Forms.Button()
        Me.TutupBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UploadBtn = New System.Windows.Forms.Button()
        Me.ResetBtn = New System.Windows.Forms.Button()
        Me.DaftarBtn = New System.Windows.Forms.Button()
        Me.HapusBtn = New System.Windows.Forms.Button()
        Me.BaruBtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GradientLabel1 = New Syncfusion.Windows.Forms.Tools.GradientLabel()
        Me.UpdateTxt = New System.Windows.Forms.TextBox()
        Me.TextBoxDavid1 = New TextBox_Ver1.TextBoxDavid()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.KelompokBarangTxt = New TextBox_Ver1.TextBoxDavid()
        Me.TextBoxDavid2 = New TextBox_Ver1.TextBoxDavid()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxDavid3 = New TextBox_Ver1.TextBoxDavid()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.CariMasterBrgTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.HargaP1Dec = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.HargaP2Dec = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.HargaP3Dec = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.HargaBeiBarangTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.KodeBarangTxt = New TextBox_Ver1.TextBoxDavid()
        Me.AcKelompok = New Syncfusion.Windows.Forms.Tools.AutoComplete(Me.components)
        Me.HargaP4Dec = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CariMasterBrgTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HargaP1Dec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HargaP2Dec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HargaP3Dec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HargaBeiBarangTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcKelompok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HargaP4Dec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(442, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 19)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "Harga Jual P1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(442, 227)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 19)
        Me.Label10.TabIndex = 102
        Me.Label10.Text = "Harga Jual P2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(442, 255)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 19)
        Me.Label12.TabIndex = 99
        Me.Label12.Text = "Harga Jual P3"
        '
        'SatuanBarangTxt
        '
        Me.SatuanBarangTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.F_Enter
        Me.SatuanBarangTxt.BackColor = System.Drawing.Color.White
        Me.SatuanBarangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SatuanBarangTxt.Enabled = False
        Me.SatuanBarangTxt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SatuanBarangTxt.ForeColor = System.Drawing.Color.Black
        Me.SatuanBarangTxt.FormatNumber = False
        Me.SatuanBarangTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.SatuanBarangTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.SatuanBarangTxt.Location = New System.Drawing.Point(108, 234)
        Me.SatuanBarangTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.SatuanBarangTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.SatuanBarangTxt.MouseGone = System.Drawing.Color.White
        Me.SatuanBarangTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.SatuanBarangTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.SatuanBarangTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.SatuanBarangTxt.Name = "SatuanBarangTxt"
        Me.SatuanBarangTxt.Size = New System.Drawing.Size(198, 25)
        Me.SatuanBarangTxt.TabIndex = 4
        Me.SatuanBarangTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Text
        '
        'KeteranganBarangTxt
        '
        Me.KeteranganBarangTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.F_Enter
        Me.KeteranganBarangTxt.BackColor = System.Drawing.Color.White
        Me.KeteranganBarangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeteranganBarangTxt.Enabled = False
        Me.KeteranganBarangTxt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeteranganBarangTxt.ForeColor = System.Drawing.Color.Black
        Me.KeteranganBarangTxt.FormatNumber = False
        Me.KeteranganBarangTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KeteranganBarangTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.KeteranganBarangTxt.Location = New System.Drawing.Point(108, 169)
        Me.KeteranganBarangTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.KeteranganBarangTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.KeteranganBarangTxt.MouseGone = System.Drawing.Color.White
        Me.KeteranganBarangTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KeteranganBarangTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.KeteranganBarangTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KeteranganBarangTxt.Name = "KeteranganBarangTxt"
        Me.KeteranganBarangTxt.Size = New System.Drawing.Size(404, 25)
        Me.KeteranganBarangTxt.TabIndex = 2
        Me.KeteranganBarangTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Text
        '
        'NamaBarangTxt
        '
        Me.NamaBarangTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.F_Enter
        Me.NamaBarangTxt.BackColor = System.Drawing.Color.White
        Me.NamaBarangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NamaBarangTxt.Enabled = False
        Me.NamaBarangTxt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NamaBarangTxt.ForeColor = System.Drawing.Color.Black
        Me.NamaBarangTxt.FormatNumber = False
        Me.NamaBarangTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.NamaBarangTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.NamaBarangTxt.Location = New System.Drawing.Point(108, 138)
        Me.NamaBarangTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.NamaBarangTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.NamaBarangTxt.MouseGone = System.Drawing.Color.White
        Me.NamaBarangTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.NamaBarangTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.NamaBarangTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.NamaBarangTxt.Name = "NamaBarangTxt"
        Me.NamaBarangTxt.Size = New System.Drawing.Size(404, 25)
        Me.NamaBarangTxt.TabIndex = 1
        Me.NamaBarangTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Text
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 275)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 19)
        Me.Label6.TabIndex = 95
        Me.Label6.Text = "Harga Beli"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 235)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 19)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "Satuan"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 19)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Kelompok"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 19)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "Keterangan"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 19)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "Nama Barang"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 19)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Kode Barang"
        '
        'SimpanBtn
        '
        Me.SimpanBtn.AutoSize = True
        Me.SimpanBtn.BackColor = System.Drawing.Color.White
        Me.SimpanBtn.Enabled = False
        Me.SimpanBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.SimpanBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.SimpanBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.SimpanBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SimpanBtn.ForeColor = System.Drawing.Color.Black
        Me.SimpanBtn.Image = CType(resources.GetObject("SimpanBtn.Image"), System.Drawing.Image)
        Me.SimpanBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SimpanBtn.Location = New System.Drawing.Point(312, 336)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(121, 47)
        Me.SimpanBtn.TabIndex = 13
        Me.SimpanBtn.Text = "F4 - Simpan"
        Me.SimpanBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SimpanBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.SimpanBtn.UseVisualStyleBackColor = False
        '
        'TutupBtn
        '
        Me.TutupBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TutupBtn.BackColor = System.Drawing.Color.White
        Me.TutupBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TutupBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TutupBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TutupBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TutupBtn.ForeColor = System.Drawing.Color.Black
        Me.TutupBtn.Image = CType(resources.GetObject("TutupBtn.Image"), System.Drawing.Image)
        Me.TutupBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TutupBtn.Location = New System.Drawing.Point(1059, 12)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(155, 47)
        Me.TutupBtn.TabIndex = 3
        Me.TutupBtn.Text = "  &Tutup Form [ESC]"
        Me.TutupBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TutupBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.TutupBtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Panel1.Controls.Add(Me.UploadBtn)
        Me.Panel1.Controls.Add(Me.ResetBtn)
        Me.Panel1.Controls.Add(Me.DaftarBtn)
        Me.Panel1.Controls.Add(Me.HapusBtn)
        Me.Panel1.Controls.Add(Me.BaruBtn)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TutupBtn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1226, 76)
        Me.Panel1.TabIndex = 88
        '
        'UploadBtn
        '
        Me.UploadBtn.BackColor = System.Drawing.Color.YellowGreen
        Me.UploadBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.UploadBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.UploadBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.UploadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UploadBtn.ForeColor = System.Drawing.Color.Black
        Me.UploadBtn.Image = CType(resources.GetObject("UploadBtn.Image"), System.Drawing.Image)
        Me.UploadBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UploadBtn.Location = New System.Drawing.Point(932, 12)
        Me.UploadBtn.Name = "UploadBtn"
        Me.UploadBtn.Size = New System.Drawing.Size(121, 47)
        Me.UploadBtn.TabIndex = 109
        Me.UploadBtn.Text = "Upload Data"
        Me.UploadBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UploadBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.UploadBtn.UseVisualStyleBackColor = False
        '
        'ResetBtn
        '
        Me.ResetBtn.BackColor = System.Drawing.Color.White
        Me.ResetBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ResetBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ResetBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ResetBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetBtn.ForeColor = System.Drawing.Color.Black
        Me.ResetBtn.Image = CType(resources.GetObject("ResetBtn.Image"), System.Drawing.Image)
        Me.ResetBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ResetBtn.Location = New System.Drawing.Point(532, 12)
        Me.ResetBtn.Name = "ResetBtn"
        Me.ResetBtn.Size = New System.Drawing.Size(121, 47)
        Me.ResetBtn.TabIndex = 108
        Me.ResetBtn.Text = "F5 - Reset"
        Me.ResetBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ResetBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ResetBtn.UseVisualStyleBackColor = False
        '
        'DaftarBtn
        '
        Me.DaftarBtn.BackColor = System.Drawing.Color.White
        Me.DaftarBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DaftarBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DaftarBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DaftarBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DaftarBtn.ForeColor = System.Drawing.Color.Black
        Me.DaftarBtn.Image = CType(resources.GetObject("DaftarBtn.Image"), System.Drawing.Image)
        Me.DaftarBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DaftarBtn.Location = New System.Drawing.Point(405, 12)
        Me.DaftarBtn.Name = "DaftarBtn"
        Me.DaftarBtn.Size = New System.Drawing.Size(121, 47)
        Me.DaftarBtn.TabIndex = 107
        Me.DaftarBtn.Text = "F6 - Daftar"
        Me.DaftarBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DaftarBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.DaftarBtn.UseVisualStyleBackColor = False
        '
        'HapusBtn
        '
        Me.HapusBtn.BackColor = System.Drawing.Color.White
        Me.HapusBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.HapusBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.HapusBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.HapusBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HapusBtn.ForeColor = System.Drawing.Color.Black
        Me.HapusBtn.Image = CType(resources.GetObject("HapusBtn.Image"), System.Drawing.Image)
        Me.HapusBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HapusBtn.Location = New System.Drawing.Point(278, 12)
        Me.HapusBtn.Name = "HapusBtn"
        Me.HapusBtn.Size = New System.Drawing.Size(121, 47)
        Me.HapusBtn.TabIndex = 6
        Me.HapusBtn.Text = "F3 - Hapus"
        Me.HapusBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HapusBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HapusBtn.UseVisualStyleBackColor = False
        '
        'BaruBtn
        '
        Me.BaruBtn.BackColor = System.Drawing.Color.White
        Me.BaruBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.BaruBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.BaruBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.BaruBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BaruBtn.ForeColor = System.Drawing.Color.Black
        Me.BaruBtn.Image = CType(resources.GetObject("BaruBtn.Image"), System.Drawing.Image)
        Me.BaruBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BaruBtn.Location = New System.Drawing.Point(12, 12)
        Me.BaruBtn.Name = "BaruBtn"
        Me.BaruBtn.Size = New System.Drawing.Size(133, 47)
        Me.BaruBtn.TabIndex = 5
        Me.BaruBtn.Text = "F1-Tambah"
        Me.BaruBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaruBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BaruBtn.UseVisualStyleBackColor = False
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
        Me.Button1.Location = New System.Drawing.Point(151, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 47)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "F2 - Update"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GradientLabel1
        '
        Me.GradientLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GradientLabel1.BackgroundColor = New Syncfusion.Drawing.BrushInfo(Syncfusion.Drawing.GradientStyle.BackwardDiagonal, System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(247, Byte), Integer)), System.Drawing.Color.LightCyan)
        Me.GradientLabel1.BeforeTouchSize = New System.Drawing.Size(325, 59)
        Me.GradientLabel1.BorderSides = CType((((System.Windows.Forms.Border3DSide.Left Or System.Windows.Forms.Border3DSide.Top) _
            Or System.Windows.Forms.Border3DSide.Right) _
            Or System.Windows.Forms.Border3DSide.Bottom), System.Windows.Forms.Border3DSide)
        Me.GradientLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientLabel1.Location = New System.Drawing.Point(889, 79)
        Me.GradientLabel1.Name = "GradientLabel1"
        Me.GradientLabel1.Size = New System.Drawing.Size(325, 59)
        Me.GradientLabel1.TabIndex = 106
        Me.GradientLabel1.Text = "Form Master Barang"
        Me.GradientLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UpdateTxt
        '
        Me.UpdateTxt.Location = New System.Drawing.Point(359, 103)
        Me.UpdateTxt.Name = "UpdateTxt"
        Me.UpdateTxt.Size = New System.Drawing.Size(100, 23)
        Me.UpdateTxt.TabIndex = 104
        '
        'TextBoxDavid1
        '
        Me.TextBoxDavid1.AutoEnter = TextBox_Ver1.TextBoxEnter.F_Enter
        Me.TextBoxDavid1.BackColor = System.Drawing.Color.White
        Me.TextBoxDavid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDavid1.Enabled = False
        Me.TextBoxDavid1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDavid1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDavid1.FormatNumber = True
        Me.TextBoxDavid1.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.TextBoxDavid1.GotFocusForecolor = System.Drawing.Color.Black
        Me.TextBoxDavid1.Location = New System.Drawing.Point(309, 274)
        Me.TextBoxDavid1.LostFocusBackcolor = System.Drawing.Color.White
        Me.TextBoxDavid1.LostFocusForeColor = System.Drawing.Color.Black
        Me.TextBoxDavid1.MouseGone = System.Drawing.Color.White
        Me.TextBoxDavid1.MouseGoneForeColor = System.Drawing.Color.Black
        Me.TextBoxDavid1.MouseOver = System.Drawing.Color.AliceBlue
        Me.TextBoxDavid1.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.TextBoxDavid1.Name = "TextBoxDavid1"
        Me.TextBoxDavid1.Size = New System.Drawing.Size(77, 25)
        Me.TextBoxDavid1.TabIndex = 6
        Me.TextBoxDavid1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxDavid1.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Numeric
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(261, 279)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 15)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "X"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(313, 254)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 19)
        Me.Label8.TabIndex = 110
        Me.Label8.Text = "%"
        '
        'KelompokBarangTxt
        '
        Me.KelompokBarangTxt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.KelompokBarangTxt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.KelompokBarangTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.F_Enter
        Me.KelompokBarangTxt.BackColor = System.Drawing.Color.White
        Me.KelompokBarangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KelompokBarangTxt.Enabled = False
        Me.KelompokBarangTxt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KelompokBarangTxt.ForeColor = System.Drawing.Color.Black
        Me.KelompokBarangTxt.FormatNumber = False
        Me.KelompokBarangTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KelompokBarangTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.KelompokBarangTxt.Location = New System.Drawing.Point(108, 200)
        Me.KelompokBarangTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.KelompokBarangTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.KelompokBarangTxt.MouseGone = System.Drawing.Color.White
        Me.KelompokBarangTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KelompokBarangTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.KelompokBarangTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KelompokBarangTxt.Name = "KelompokBarangTxt"
        Me.KelompokBarangTxt.Size = New System.Drawing.Size(198, 25)
        Me.KelompokBarangTxt.TabIndex = 3
        Me.KelompokBarangTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Text
        '
        'TextBoxDavid2
        '
        Me.TextBoxDavid2.AutoEnter = TextBox_Ver1.TextBoxEnter.F_Enter
        Me.TextBoxDavid2.BackColor = System.Drawing.Color.White
        Me.TextBoxDavid2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDavid2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDavid2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDavid2.FormatNumber = True
        Me.TextBoxDavid2.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.TextBoxDavid2.GotFocusForecolor = System.Drawing.Color.Black
        Me.TextBoxDavid2.Location = New System.Drawing.Point(108, 306)
        Me.TextBoxDavid2.LostFocusBackcolor = System.Drawing.Color.White
        Me.TextBoxDavid2.LostFocusForeColor = System.Drawing.Color.Black
        Me.TextBoxDavid2.MouseGone = System.Drawing.Color.White
        Me.TextBoxDavid2.MouseGoneForeColor = System.Drawing.Color.Black
        Me.TextBoxDavid2.MouseOver = System.Drawing.Color.AliceBlue
        Me.TextBoxDavid2.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.TextBoxDavid2.Name = "TextBoxDavid2"
        Me.TextBoxDavid2.Size = New System.Drawing.Size(88, 25)
        Me.TextBoxDavid2.TabIndex = 11
        Me.TextBoxDavid2.Text = "10"
        Me.TextBoxDavid2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxDavid2.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Numeric
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 310)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 19)
        Me.Label9.TabIndex = 112
        Me.Label9.Text = "Diskon 1(%)"
        '
        'TextBoxDavid3
        '
        Me.TextBoxDavid3.AutoEnter = TextBox_Ver1.TextBoxEnter.F_Enter
        Me.TextBoxDavid3.BackColor = System.Drawing.Color.White
        Me.TextBoxDavid3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDavid3.Enabled = False
        Me.TextBoxDavid3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDavid3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDavid3.FormatNumber = True
        Me.TextBoxDavid3.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.TextBoxDavid3.GotFocusForecolor = System.Drawing.Color.Black
        Me.TextBoxDavid3.Location = New System.Drawing.Point(108, 336)
        Me.TextBoxDavid3.LostFocusBackcolor = System.Drawing.Color.White
        Me.TextBoxDavid3.LostFocusForeColor = System.Drawing.Color.Black
        Me.TextBoxDavid3.MouseGone = System.Drawing.Color.White
        Me.TextBoxDavid3.MouseGoneForeColor = System.Drawing.Color.Black
        Me.TextBoxDavid3.MouseOver = System.Drawing.Color.AliceBlue
        Me.TextBoxDavid3.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.TextBoxDavid3.Name = "TextBoxDavid3"
        Me.TextBoxDavid3.Size = New System.Drawing.Size(88, 25)
        Me.TextBoxDavid3.TabIndex = 12
        Me.TextBoxDavid3.Text = "0"
        Me.TextBoxDavid3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxDavid3.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Numeric
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 340)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 19)
        Me.Label13.TabIndex = 114
        Me.Label13.Text = "Diskon 2(%)"
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DGV1.Location = New System.Drawing.Point(0, 265)
        Me.DGV1.MultiSelect = False
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.Size = New System.Drawing.Size(1226, 239)
        Me.DGV1.TabIndex = 116
        '
        'CariMasterBrgTxt
        '
        Me.CariMasterBrgTxt.BeforeTouchSize = New System.Drawing.Size(115, 25)
        Me.CariMasterBrgTxt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CariMasterBrgTxt.Location = New System.Drawing.Point(12, 423)
        Me.CariMasterBrgTxt.Name = "CariMasterBrgTxt"
        Me.CariMasterBrgTxt.Size = New System.Drawing.Size(421, 25)
        Me.CariMasterBrgTxt.TabIndex = 117
        Me.CariMasterBrgTxt.ThemeName = "Default"
        '
        'HargaP1Dec
        '
        Me.HargaP1Dec.BeforeTouchSize = New System.Drawing.Size(115, 25)
        Me.HargaP1Dec.CurrencyDecimalDigits = 0
        Me.HargaP1Dec.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.HargaP1Dec.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HargaP1Dec.Location = New System.Drawing.Point(538, 198)
        Me.HargaP1Dec.Name = "HargaP1Dec"
        Me.HargaP1Dec.Size = New System.Drawing.Size(115, 25)
        Me.HargaP1Dec.TabIndex = 7
        Me.HargaP1Dec.Text = "Rp0"
        Me.HargaP1Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HargaP1Dec.ThemeName = "Default"
        '
        'HargaP2Dec
        '
        Me.HargaP2Dec.BeforeTouchSize = New System.Drawing.Size(115, 25)
        Me.HargaP2Dec.CurrencyDecimalDigits = 0
        Me.HargaP2Dec.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.HargaP2Dec.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HargaP2Dec.Location = New System.Drawing.Point(538, 225)
        Me.HargaP2Dec.Name = "HargaP2Dec"
        Me.HargaP2Dec.Size = New System.Drawing.Size(115, 25)
        Me.HargaP2Dec.TabIndex = 8
        Me.HargaP2Dec.Text = "Rp0"
        Me.HargaP2Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HargaP2Dec.ThemeName = "Default"
        '
        'HargaP3Dec
        '
        Me.HargaP3Dec.BeforeTouchSize = New System.Drawing.Size(115, 25)
        Me.HargaP3Dec.CurrencyDecimalDigits = 0
        Me.HargaP3Dec.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.HargaP3Dec.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HargaP3Dec.Location = New System.Drawing.Point(538, 253)
        Me.HargaP3Dec.Name = "HargaP3Dec"
        Me.HargaP3Dec.Size = New System.Drawing.Size(115, 25)
        Me.HargaP3Dec.TabIndex = 9
        Me.HargaP3Dec.Text = "Rp0"
        Me.HargaP3Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HargaP3Dec.ThemeName = "Default"
        '
        'HargaBeiBarangTxt
        '
        Me.HargaBeiBarangTxt.BeforeTouchSize = New System.Drawing.Size(115, 25)
        Me.HargaBeiBarangTxt.CurrencyDecimalDigits = 0
        Me.HargaBeiBarangTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.HargaBeiBarangTxt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HargaBeiBarangTxt.Location = New System.Drawing.Point(108, 274)
        Me.HargaBeiBarangTxt.Name = "HargaBeiBarangTxt"
        Me.HargaBeiBarangTxt.Size = New System.Drawing.Size(146, 25)
        Me.HargaBeiBarangTxt.TabIndex = 5
        Me.HargaBeiBarangTxt.Text = "Rp0"
        Me.HargaBeiBarangTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HargaBeiBarangTxt.ThemeName = "Default"
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(484, 336)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(124, 47)
        Me.Button2.TabIndex = 118
        Me.Button2.Text = "Batal / Cancel"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = False
        '
        'KodeBarangTxt
        '
        Me.KodeBarangTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.F_Enter
        Me.KodeBarangTxt.BackColor = System.Drawing.Color.White
        Me.KodeBarangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KodeBarangTxt.Enabled = False
        Me.KodeBarangTxt.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KodeBarangTxt.ForeColor = System.Drawing.Color.Black
        Me.KodeBarangTxt.FormatNumber = False
        Me.KodeBarangTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KodeBarangTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.KodeBarangTxt.Location = New System.Drawing.Point(108, 101)
        Me.KodeBarangTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.KodeBarangTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.KodeBarangTxt.MouseGone = System.Drawing.Color.White
        Me.KodeBarangTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KodeBarangTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.KodeBarangTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KodeBarangTxt.Name = "KodeBarangTxt"
        Me.KodeBarangTxt.Size = New System.Drawing.Size(245, 25)
        Me.KodeBarangTxt.TabIndex = 0
        Me.KodeBarangTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Text
        '
        'AcKelompok
        '
        Me.AcKelompok.HeaderFont = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.AcKelompok.ItemFont = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.AcKelompok.MetroColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.AcKelompok.ParentForm = Me
        Me.AcKelompok.Style = Syncfusion.Windows.Forms.Tools.AutoCompleteStyle.Default
        Me.AcKelompok.ThemeName = "Default"
        '
        'HargaP4Dec
        '
        Me.HargaP4Dec.BeforeTouchSize = New System.Drawing.Size(115, 25)
        Me.HargaP4Dec.CurrencyDecimalDigits = 0
        Me.HargaP4Dec.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.HargaP4Dec.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HargaP4Dec.Location = New System.Drawing.Point(538, 279)
        Me.HargaP4Dec.Name = "HargaP4Dec"
        Me.HargaP4Dec.Size = New System.Drawing.Size(115, 25)
        Me.HargaP4Dec.TabIndex = 10
        Me.HargaP4Dec.Text = "Rp0"
        Me.HargaP4Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HargaP4Dec.ThemeName = "Default"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(442, 281)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 19)
        Me.Label14.TabIndex = 120
        Me.Label14.Text = "Harga Jual P4"
        '
        'InputBarangForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1226, 504)
        Me.Controls.Add(Me.HargaP4Dec)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.KodeBarangTxt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.HargaBeiBarangTxt)
        Me.Controls.Add(Me.HargaP3Dec)
        Me.Controls.Add(Me.HargaP2Dec)
        Me.Controls.Add(Me.HargaP1Dec)
        Me.Controls.Add(Me.GradientLabel1)
        Me.Controls.Add(Me.CariMasterBrgTxt)
        Me.Controls.Add(Me.TextBoxDavid3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxDavid2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.KelompokBarangTxt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SimpanBtn)
        Me.Controls.Add(Me.TextBoxDavid1)
        Me.Controls.Add(Me.UpdateTxt)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.SatuanBarangTxt)
        Me.Controls.Add(Me.KeteranganBarangTxt)
        Me.Controls.Add(Me.NamaBarangTxt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DGV1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "InputBarangForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "        x "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CariMasterBrgTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HargaP1Dec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HargaP2Dec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HargaP3Dec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HargaBeiBarangTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcKelompok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HargaP4Dec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SatuanBarangTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents KeteranganBarangTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents NamaBarangTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SimpanBtn As System.Windows.Forms.Button
    Friend WithEvents TutupBtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents UpdateTxt As System.Windows.Forms.TextBox
    Friend WithEvents BaruBtn As System.Windows.Forms.Button
    Friend WithEvents GradientLabel1 As Syncfusion.Windows.Forms.Tools.GradientLabel
    Friend WithEvents TextBoxDavid1 As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KelompokBarangTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents TextBoxDavid2 As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDavid3 As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents CariMasterBrgTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents HargaP1Dec As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents HargaP2Dec As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents HargaP3Dec As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents HargaBeiBarangTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents HapusBtn As System.Windows.Forms.Button
    Friend WithEvents DaftarBtn As System.Windows.Forms.Button
    Friend WithEvents ResetBtn As System.Windows.Forms.Button
    Friend WithEvents KodeBarangTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents UploadBtn As System.Windows.Forms.Button
    Friend WithEvents AcKelompok As Syncfusion.Windows.Forms.Tools.AutoComplete
    Friend WithEvents HargaP4Dec As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label14 As Label
End Class

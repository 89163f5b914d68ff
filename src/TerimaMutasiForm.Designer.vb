<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerimaMutasiForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TerimaMutasiForm))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.NomerNotaTxt = New TextBox_Ver1.TextBoxIxmelix()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PembelianBtn = New System.Windows.Forms.Button()
        Me.P2Txt = New System.Windows.Forms.TextBox()
        Me.DiskonTxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.P1Txt = New System.Windows.Forms.TextBox()
        Me.EcerTxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CustomerNotaTXT = New TextBox_Ver1.TextBoxIxmelix()
        Me.KeteranganNotaTXT = New TextBox_Ver1.TextBoxIxmelix()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TanggalMutasi = New System.Windows.Forms.DateTimePicker()
        Me.TanggalNotaDT = New System.Windows.Forms.DateTimePicker()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.UserPeriodeBtn = New System.Windows.Forms.Button()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lokasi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_value = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVer = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cocok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomerNotaTxt
        '
        Me.NomerNotaTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.Standar
        Me.NomerNotaTxt.BackColor = System.Drawing.Color.White
        Me.NomerNotaTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomerNotaTxt.Enabled = False
        Me.NomerNotaTxt.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomerNotaTxt.ForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.FormatNumber = False
        Me.NomerNotaTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.NomerNotaTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.NomerNotaTxt.Location = New System.Drawing.Point(101, 64)
        Me.NomerNotaTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.NomerNotaTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.MouseGone = System.Drawing.Color.White
        Me.NomerNotaTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.NomerNotaTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.NomerNotaTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.NomerNotaTxt.Name = "NomerNotaTxt"
        Me.NomerNotaTxt.Size = New System.Drawing.Size(249, 31)
        Me.NomerNotaTxt.TabIndex = 64
        Me.NomerNotaTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Standar
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(332, -2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(342, 46)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = "Terima Mutasi Barang"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.PembelianBtn)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox4.Location = New System.Drawing.Point(0, 474)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1059, 66)
        Me.GroupBox4.TabIndex = 70
        Me.GroupBox4.TabStop = False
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
        Me.Button1.Location = New System.Drawing.Point(287, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 41)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Close"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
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
        Me.PembelianBtn.Size = New System.Drawing.Size(181, 41)
        Me.PembelianBtn.TabIndex = 9
        Me.PembelianBtn.Text = "Terapkan Mutasi - F6"
        Me.PembelianBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PembelianBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PembelianBtn.UseVisualStyleBackColor = False
        '
        'P2Txt
        '
        Me.P2Txt.Location = New System.Drawing.Point(964, 76)
        Me.P2Txt.Name = "P2Txt"
        Me.P2Txt.Size = New System.Drawing.Size(100, 25)
        Me.P2Txt.TabIndex = 78
        Me.P2Txt.Visible = False
        '
        'DiskonTxt
        '
        Me.DiskonTxt.Location = New System.Drawing.Point(1125, 22)
        Me.DiskonTxt.Name = "DiskonTxt"
        Me.DiskonTxt.Size = New System.Drawing.Size(100, 25)
        Me.DiskonTxt.TabIndex = 72
        Me.DiskonTxt.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.YellowGreen
        Me.Label4.Location = New System.Drawing.Point(1, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 19)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Keterangan"
        Me.Label4.Visible = False
        '
        'P1Txt
        '
        Me.P1Txt.Location = New System.Drawing.Point(1002, 19)
        Me.P1Txt.Name = "P1Txt"
        Me.P1Txt.Size = New System.Drawing.Size(100, 25)
        Me.P1Txt.TabIndex = 71
        Me.P1Txt.Visible = False
        '
        'EcerTxt
        '
        Me.EcerTxt.Location = New System.Drawing.Point(890, 16)
        Me.EcerTxt.Name = "EcerTxt"
        Me.EcerTxt.Size = New System.Drawing.Size(100, 25)
        Me.EcerTxt.TabIndex = 69
        Me.EcerTxt.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.YellowGreen
        Me.Label3.Location = New System.Drawing.Point(6, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 19)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Dari Op."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.YellowGreen
        Me.Label2.Location = New System.Drawing.Point(7, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 19)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Tanggal"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.YellowGreen
        Me.Label1.Location = New System.Drawing.Point(17, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 19)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "No. Mutasi"
        '
        'CustomerNotaTXT
        '
        Me.CustomerNotaTXT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CustomerNotaTXT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CustomerNotaTXT.AutoEnter = TextBox_Ver1.TextBoxEnter.Standar
        Me.CustomerNotaTXT.BackColor = System.Drawing.Color.White
        Me.CustomerNotaTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerNotaTXT.Enabled = False
        Me.CustomerNotaTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNotaTXT.ForeColor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.FormatNumber = False
        Me.CustomerNotaTXT.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.CustomerNotaTXT.GotFocusForecolor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.Location = New System.Drawing.Point(88, 87)
        Me.CustomerNotaTXT.LostFocusBackcolor = System.Drawing.Color.White
        Me.CustomerNotaTXT.LostFocusForeColor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.MouseGone = System.Drawing.Color.White
        Me.CustomerNotaTXT.MouseGoneForeColor = System.Drawing.Color.Black
        Me.CustomerNotaTXT.MouseOver = System.Drawing.Color.AliceBlue
        Me.CustomerNotaTXT.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.CustomerNotaTXT.Name = "CustomerNotaTXT"
        Me.CustomerNotaTXT.Size = New System.Drawing.Size(249, 31)
        Me.CustomerNotaTXT.TabIndex = 1
        Me.CustomerNotaTXT.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Standar
        '
        'KeteranganNotaTXT
        '
        Me.KeteranganNotaTXT.AutoEnter = TextBox_Ver1.TextBoxEnter.Standar
        Me.KeteranganNotaTXT.BackColor = System.Drawing.Color.White
        Me.KeteranganNotaTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeteranganNotaTXT.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeteranganNotaTXT.ForeColor = System.Drawing.Color.Black
        Me.KeteranganNotaTXT.FormatNumber = False
        Me.KeteranganNotaTXT.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KeteranganNotaTXT.GotFocusForecolor = System.Drawing.Color.Black
        Me.KeteranganNotaTXT.Location = New System.Drawing.Point(89, 122)
        Me.KeteranganNotaTXT.LostFocusBackcolor = System.Drawing.Color.White
        Me.KeteranganNotaTXT.LostFocusForeColor = System.Drawing.Color.Black
        Me.KeteranganNotaTXT.MouseGone = System.Drawing.Color.White
        Me.KeteranganNotaTXT.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KeteranganNotaTXT.MouseOver = System.Drawing.Color.AliceBlue
        Me.KeteranganNotaTXT.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KeteranganNotaTXT.Name = "KeteranganNotaTXT"
        Me.KeteranganNotaTXT.Size = New System.Drawing.Size(393, 31)
        Me.KeteranganNotaTXT.TabIndex = 2
        Me.KeteranganNotaTXT.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Standar
        Me.KeteranganNotaTXT.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.YellowGreen
        Me.GroupBox1.Controls.Add(Me.TanggalMutasi)
        Me.GroupBox1.Controls.Add(Me.KeteranganNotaTXT)
        Me.GroupBox1.Controls.Add(Me.CustomerNotaTXT)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(601, 182)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        '
        'TanggalMutasi
        '
        Me.TanggalMutasi.Location = New System.Drawing.Point(88, 54)
        Me.TanggalMutasi.Name = "TanggalMutasi"
        Me.TanggalMutasi.Size = New System.Drawing.Size(200, 25)
        Me.TanggalMutasi.TabIndex = 78
        '
        'TanggalNotaDT
        '
        Me.TanggalNotaDT.Enabled = False
        Me.TanggalNotaDT.Location = New System.Drawing.Point(101, 104)
        Me.TanggalNotaDT.Name = "TanggalNotaDT"
        Me.TanggalNotaDT.Size = New System.Drawing.Size(200, 25)
        Me.TanggalNotaDT.TabIndex = 65
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.c_lokasi, Me.c_value, Me.cVer, Me.cocok})
        Me.DGV.Location = New System.Drawing.Point(13, 235)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(977, 231)
        Me.DGV.TabIndex = 73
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
        Me.UserPeriodeBtn.Location = New System.Drawing.Point(18, 3)
        Me.UserPeriodeBtn.Name = "UserPeriodeBtn"
        Me.UserPeriodeBtn.Size = New System.Drawing.Size(127, 41)
        Me.UserPeriodeBtn.TabIndex = 68
        Me.UserPeriodeBtn.Text = "Reset"
        Me.UserPeriodeBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.UserPeriodeBtn.UseVisualStyleBackColor = False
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
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column4.HeaderText = "QTY"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 80
        '
        'c_lokasi
        '
        Me.c_lokasi.HeaderText = "lokasi"
        Me.c_lokasi.Name = "c_lokasi"
        Me.c_lokasi.Visible = False
        '
        'c_value
        '
        Me.c_value.HeaderText = "value"
        Me.c_value.Name = "c_value"
        Me.c_value.Visible = False
        '
        'cVer
        '
        Me.cVer.HeaderText = "Verifikasi"
        Me.cVer.Name = "cVer"
        '
        'cocok
        '
        Me.cocok.HeaderText = "CocokData"
        Me.cocok.Name = "cocok"
        '
        'TerimaMutasiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 540)
        Me.Controls.Add(Me.UserPeriodeBtn)
        Me.Controls.Add(Me.NomerNotaTxt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.P2Txt)
        Me.Controls.Add(Me.DiskonTxt)
        Me.Controls.Add(Me.P1Txt)
        Me.Controls.Add(Me.EcerTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TanggalNotaDT)
        Me.Controls.Add(Me.DGV)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "TerimaMutasiForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Terima Mutasi"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents UserPeriodeBtn As Button
    Friend WithEvents NomerNotaTxt As TextBox_Ver1.TextBoxIxmelix
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents PembelianBtn As Button
    Friend WithEvents P2Txt As TextBox
    Friend WithEvents DiskonTxt As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents P1Txt As TextBox
    Friend WithEvents EcerTxt As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents CustomerNotaTXT As TextBox_Ver1.TextBoxIxmelix
    Friend WithEvents KeteranganNotaTXT As TextBox_Ver1.TextBoxIxmelix
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TanggalNotaDT As DateTimePicker
    Friend WithEvents DGV As DataGridView
    Friend WithEvents TanggalMutasi As DateTimePicker
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents c_lokasi As DataGridViewTextBoxColumn
    Friend WithEvents c_value As DataGridViewTextBoxColumn
    Friend WithEvents cVer As DataGridViewCheckBoxColumn
    Friend WithEvents cocok As DataGridViewTextBoxColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PengeluaranForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PengeluaranForm))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PeriodeTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.simpan_btn = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.JumlahAwalKasTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KeteranganTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dgkeluar = New System.Windows.Forms.DataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TotalUang = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.JumlahAwalKasTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgkeluar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalUang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PeriodeTxt
        '
        Me.PeriodeTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.Nope
        Me.PeriodeTxt.BackColor = System.Drawing.Color.White
        Me.PeriodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PeriodeTxt.Enabled = False
        Me.PeriodeTxt.ForeColor = System.Drawing.Color.Black
        Me.PeriodeTxt.FormatNumber = False
        Me.PeriodeTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.PeriodeTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.PeriodeTxt.Location = New System.Drawing.Point(113, 32)
        Me.PeriodeTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.PeriodeTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.PeriodeTxt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PeriodeTxt.MouseGone = System.Drawing.Color.White
        Me.PeriodeTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.PeriodeTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.PeriodeTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.PeriodeTxt.Name = "PeriodeTxt"
        Me.PeriodeTxt.Size = New System.Drawing.Size(273, 31)
        Me.PeriodeTxt.TabIndex = 2
        Me.PeriodeTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.TextOnly
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 34)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Periode"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Panel1.Controls.Add(Me.simpan_btn)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 360)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1001, 45)
        Me.Panel1.TabIndex = 100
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
        Me.simpan_btn.Location = New System.Drawing.Point(262, 3)
        Me.simpan_btn.Name = "simpan_btn"
        Me.simpan_btn.Size = New System.Drawing.Size(163, 36)
        Me.simpan_btn.TabIndex = 4
        Me.simpan_btn.Text = "&Tutup Form"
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
        Me.Button6.Location = New System.Drawing.Point(12, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(244, 36)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "&Simpan Pengeluaran"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = False
        '
        'JumlahAwalKasTxt
        '
        Me.JumlahAwalKasTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.JumlahAwalKasTxt.BeforeTouchSize = New System.Drawing.Size(226, 31)
        Me.JumlahAwalKasTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JumlahAwalKasTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JumlahAwalKasTxt.Location = New System.Drawing.Point(160, 112)
        Me.JumlahAwalKasTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.JumlahAwalKasTxt.Name = "JumlahAwalKasTxt"
        Me.JumlahAwalKasTxt.NullString = ""
        Me.JumlahAwalKasTxt.RemoveDecimalZeros = True
        Me.JumlahAwalKasTxt.Size = New System.Drawing.Size(226, 31)
        Me.JumlahAwalKasTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.JumlahAwalKasTxt.TabIndex = 1
        Me.JumlahAwalKasTxt.Text = "Rp0"
        Me.JumlahAwalKasTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 25)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Jumlah Kas  Awal"
        '
        'KeteranganTxt
        '
        Me.KeteranganTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.Nope
        Me.KeteranganTxt.BackColor = System.Drawing.Color.White
        Me.KeteranganTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeteranganTxt.ForeColor = System.Drawing.Color.Black
        Me.KeteranganTxt.FormatNumber = False
        Me.KeteranganTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KeteranganTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.KeteranganTxt.Location = New System.Drawing.Point(113, 73)
        Me.KeteranganTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.KeteranganTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.KeteranganTxt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KeteranganTxt.MouseGone = System.Drawing.Color.White
        Me.KeteranganTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KeteranganTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.KeteranganTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KeteranganTxt.Name = "KeteranganTxt"
        Me.KeteranganTxt.Size = New System.Drawing.Size(273, 31)
        Me.KeteranganTxt.TabIndex = 0
        Me.KeteranganTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Alphanumeric
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 75)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 25)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Keterangan"
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DGV.Location = New System.Drawing.Point(12, 149)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.Size = New System.Drawing.Size(500, 204)
        Me.DGV.TabIndex = 56
        '
        'Column1
        '
        Me.Column1.HeaderText = "No"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Keterangan"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 200
        '
        'Column3
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column3.HeaderText = "Jumlah Pengeluaran"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 200
        '
        'Column4
        '
        Me.Column4.HeaderText = "periode"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Visible = False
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
        Me.Button1.Location = New System.Drawing.Point(393, 92)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 51)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Tambah "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'dgkeluar
        '
        Me.dgkeluar.AllowUserToAddRows = False
        Me.dgkeluar.AllowUserToDeleteRows = False
        Me.dgkeluar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgkeluar.Location = New System.Drawing.Point(518, 49)
        Me.dgkeluar.Name = "dgkeluar"
        Me.dgkeluar.RowHeadersVisible = False
        Me.dgkeluar.Size = New System.Drawing.Size(483, 268)
        Me.dgkeluar.TabIndex = 101
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(522, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(246, 25)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = "Pengeluaran Kas Periode Aktif"
        '
        'TotalUang
        '
        Me.TotalUang.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalUang.BeforeTouchSize = New System.Drawing.Size(226, 31)
        Me.TotalUang.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalUang.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TotalUang.Location = New System.Drawing.Point(775, 322)
        Me.TotalUang.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalUang.Name = "TotalUang"
        Me.TotalUang.NullString = ""
        Me.TotalUang.RemoveDecimalZeros = True
        Me.TotalUang.Size = New System.Drawing.Size(226, 31)
        Me.TotalUang.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.TotalUang.TabIndex = 103
        Me.TotalUang.Text = "Rp0"
        Me.TotalUang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PengeluaranForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 405)
        Me.Controls.Add(Me.TotalUang)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dgkeluar)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.KeteranganTxt)
        Me.Controls.Add(Me.JumlahAwalKasTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PeriodeTxt)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "PengeluaranForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pengeluaran Kasir"
        Me.Panel1.ResumeLayout(False)
        CType(Me.JumlahAwalKasTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgkeluar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalUang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PeriodeTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents simpan_btn As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents JumlahAwalKasTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents KeteranganTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label3 As Label
    Friend WithEvents DGV As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents dgkeluar As DataGridView
    Friend WithEvents Label4 As Label
    Friend WithEvents TotalUang As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
End Class

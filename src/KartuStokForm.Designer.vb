<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KartuStokForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KartuStokForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FilterTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LokasiCombo = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PeriodeBtn = New System.Windows.Forms.Button()
        Me.AkhirDT = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AwalDT = New System.Windows.Forms.DateTimePicker()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HitungUlangBtn = New System.Windows.Forms.Button()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.HitungUlangBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FilterTxt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LokasiCombo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PeriodeBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AkhirDT)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AwalDT)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1245, 606)
        Me.SplitContainer1.SplitterDistance = 664
        Me.SplitContainer1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 19)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Filter Barang"
        '
        'FilterTxt
        '
        Me.FilterTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterTxt.Location = New System.Drawing.Point(96, 97)
        Me.FilterTxt.Name = "FilterTxt"
        Me.FilterTxt.Size = New System.Drawing.Size(566, 25)
        Me.FilterTxt.TabIndex = 122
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
        Me.Button1.Location = New System.Drawing.Point(239, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 47)
        Me.Button1.TabIndex = 121
        Me.Button1.Text = "Close"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(3, 128)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(658, 466)
        Me.DataGridView1.TabIndex = 120
        '
        'LokasiCombo
        '
        Me.LokasiCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LokasiCombo.FormattingEnabled = True
        Me.LokasiCombo.Location = New System.Drawing.Point(458, 66)
        Me.LokasiCombo.Name = "LokasiCombo"
        Me.LokasiCombo.Size = New System.Drawing.Size(168, 25)
        Me.LokasiCombo.TabIndex = 119
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 19)
        Me.Label8.TabIndex = 118
        Me.Label8.Text = "Lokasi"
        Me.Label8.Visible = False
        '
        'PeriodeBtn
        '
        Me.PeriodeBtn.BackColor = System.Drawing.Color.White
        Me.PeriodeBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PeriodeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PeriodeBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PeriodeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PeriodeBtn.ForeColor = System.Drawing.Color.Black
        Me.PeriodeBtn.Image = CType(resources.GetObject("PeriodeBtn.Image"), System.Drawing.Image)
        Me.PeriodeBtn.Location = New System.Drawing.Point(18, 35)
        Me.PeriodeBtn.Name = "PeriodeBtn"
        Me.PeriodeBtn.Size = New System.Drawing.Size(215, 47)
        Me.PeriodeBtn.TabIndex = 117
        Me.PeriodeBtn.Text = "Filter Periode Kartu Stok"
        Me.PeriodeBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PeriodeBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PeriodeBtn.UseVisualStyleBackColor = False
        '
        'AkhirDT
        '
        Me.AkhirDT.Location = New System.Drawing.Point(67, 3)
        Me.AkhirDT.Name = "AkhirDT"
        Me.AkhirDT.Size = New System.Drawing.Size(274, 25)
        Me.AkhirDT.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 19)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "Akhir"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 19)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "Awal"
        Me.Label6.Visible = False
        '
        'AwalDT
        '
        Me.AwalDT.Location = New System.Drawing.Point(67, 66)
        Me.AwalDT.Name = "AwalDT"
        Me.AwalDT.Size = New System.Drawing.Size(274, 25)
        Me.AwalDT.TabIndex = 0
        Me.AwalDT.Value = New Date(2018, 1, 1, 16, 19, 0, 0)
        Me.AwalDT.Visible = False
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(577, 606)
        Me.ReportViewer1.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Interval = 450
        '
        'HitungUlangBtn
        '
        Me.HitungUlangBtn.BackColor = System.Drawing.Color.White
        Me.HitungUlangBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.HitungUlangBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.HitungUlangBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.HitungUlangBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HitungUlangBtn.ForeColor = System.Drawing.Color.Black
        Me.HitungUlangBtn.Image = CType(resources.GetObject("HitungUlangBtn.Image"), System.Drawing.Image)
        Me.HitungUlangBtn.Location = New System.Drawing.Point(411, 3)
        Me.HitungUlangBtn.Name = "HitungUlangBtn"
        Me.HitungUlangBtn.Size = New System.Drawing.Size(215, 47)
        Me.HitungUlangBtn.TabIndex = 125
        Me.HitungUlangBtn.Text = "Hitung Ulang Kartu Stok"
        Me.HitungUlangBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HitungUlangBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HitungUlangBtn.UseVisualStyleBackColor = False
        '
        'KartuStokForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1245, 606)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "KartuStokForm"
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.Text = "Kartu Stok"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents PeriodeBtn As Button
    Friend WithEvents AkhirDT As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents AwalDT As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents LokasiCombo As ComboBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents FilterTxt As TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Timer1 As Timer
    Friend WithEvents HitungUlangBtn As Button
End Class

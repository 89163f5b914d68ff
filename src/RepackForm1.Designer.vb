<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RepackForm1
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NomerNotaTxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.KeteranganTxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.kodeKurangTxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.namaKurangTxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.satuanKurang = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.qtyKurangTxt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.kodeTambahTxt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.namaTambahTxt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.satuanTambah = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.qtyTambahTxt = New System.Windows.Forms.TextBox()
        Me.SimpanBtn = New System.Windows.Forms.Button()
        Me.TutupBtn = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Repack Barang"
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "No. Nota"
        '
        'NomerNotaTxt
        '
        Me.NomerNotaTxt.Location = New System.Drawing.Point(110, 57)
        Me.NomerNotaTxt.Name = "NomerNotaTxt"
        Me.NomerNotaTxt.ReadOnly = True
        Me.NomerNotaTxt.Size = New System.Drawing.Size(200, 25)
        Me.NomerNotaTxt.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Keterangan"
        '
        'KeteranganTxt
        '
        Me.KeteranganTxt.Location = New System.Drawing.Point(110, 89)
        Me.KeteranganTxt.Name = "KeteranganTxt"
        Me.KeteranganTxt.Size = New System.Drawing.Size(450, 25)
        Me.KeteranganTxt.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.kodeKurangTxt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.namaKurangTxt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.satuanKurang)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.qtyKurangTxt)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 125)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(540, 135)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Barang Dikurangi"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Kode Barang"
        '
        'kodeKurangTxt
        '
        Me.kodeKurangTxt.Location = New System.Drawing.Point(110, 27)
        Me.kodeKurangTxt.Name = "kodeKurangTxt"
        Me.kodeKurangTxt.Size = New System.Drawing.Size(150, 25)
        Me.kodeKurangTxt.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(270, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "[F3- Pencarian]"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Nama"
        '
        'namaKurangTxt
        '
        Me.namaKurangTxt.Location = New System.Drawing.Point(110, 59)
        Me.namaKurangTxt.Name = "namaKurangTxt"
        Me.namaKurangTxt.ReadOnly = True
        Me.namaKurangTxt.Size = New System.Drawing.Size(410, 25)
        Me.namaKurangTxt.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Satuan"
        '
        'satuanKurang
        '
        Me.satuanKurang.Location = New System.Drawing.Point(110, 91)
        Me.satuanKurang.Name = "satuanKurang"
        Me.satuanKurang.ReadOnly = True
        Me.satuanKurang.Size = New System.Drawing.Size(100, 25)
        Me.satuanKurang.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(230, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Qty"
        '
        'qtyKurangTxt
        '
        Me.qtyKurangTxt.Location = New System.Drawing.Point(280, 91)
        Me.qtyKurangTxt.Name = "qtyKurangTxt"
        Me.qtyKurangTxt.Size = New System.Drawing.Size(100, 25)
        Me.qtyKurangTxt.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.kodeTambahTxt)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.namaTambahTxt)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.satuanTambah)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.qtyTambahTxt)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 270)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(540, 135)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Barang Ditambah"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Kode Barang"
        '
        'kodeTambahTxt
        '
        Me.kodeTambahTxt.Location = New System.Drawing.Point(110, 27)
        Me.kodeTambahTxt.Name = "kodeTambahTxt"
        Me.kodeTambahTxt.Size = New System.Drawing.Size(150, 25)
        Me.kodeTambahTxt.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(270, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "[F3- Pencarian]"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Nama"
        '
        'namaTambahTxt
        '
        Me.namaTambahTxt.Location = New System.Drawing.Point(110, 59)
        Me.namaTambahTxt.Name = "namaTambahTxt"
        Me.namaTambahTxt.ReadOnly = True
        Me.namaTambahTxt.Size = New System.Drawing.Size(410, 25)
        Me.namaTambahTxt.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Satuan"
        '
        'satuanTambah
        '
        Me.satuanTambah.Location = New System.Drawing.Point(110, 91)
        Me.satuanTambah.Name = "satuanTambah"
        Me.satuanTambah.ReadOnly = True
        Me.satuanTambah.Size = New System.Drawing.Size(100, 25)
        Me.satuanTambah.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(230, 94)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Qty"
        '
        'qtyTambahTxt
        '
        Me.qtyTambahTxt.Location = New System.Drawing.Point(280, 91)
        Me.qtyTambahTxt.Name = "qtyTambahTxt"
        Me.qtyTambahTxt.Size = New System.Drawing.Size(100, 25)
        Me.qtyTambahTxt.TabIndex = 1
        '
        'SimpanBtn
        '
        Me.SimpanBtn.BackColor = System.Drawing.Color.White
        Me.SimpanBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SimpanBtn.Location = New System.Drawing.Point(12, 420)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(180, 41)
        Me.SimpanBtn.TabIndex = 3
        Me.SimpanBtn.Text = "Simpan Repack [F6]"
        Me.SimpanBtn.UseVisualStyleBackColor = False
        '
        'TutupBtn
        '
        Me.TutupBtn.BackColor = System.Drawing.Color.White
        Me.TutupBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TutupBtn.Location = New System.Drawing.Point(410, 420)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(142, 41)
        Me.TutupBtn.TabIndex = 4
        Me.TutupBtn.Text = "&Tutup Form"
        Me.TutupBtn.UseVisualStyleBackColor = False
        '
        'RepackForm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(566, 475)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NomerNotaTxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.KeteranganTxt)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.SimpanBtn)
        Me.Controls.Add(Me.TutupBtn)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.KeyPreview = True
        Me.Name = "RepackForm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Repack Barang"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NomerNotaTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents KeteranganTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents kodeKurangTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents namaKurangTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents satuanKurang As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents qtyKurangTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents kodeTambahTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents namaTambahTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents satuanTambah As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents qtyTambahTxt As System.Windows.Forms.TextBox
    Friend WithEvents SimpanBtn As System.Windows.Forms.Button
    Friend WithEvents TutupBtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class

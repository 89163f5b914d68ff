<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CariBarang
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CariBarang))
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.CariTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TutupBtn = New System.Windows.Forms.Button()
        Me.UpdateStokBtn = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.KodebrgTxt = New TextBox_Ver1.TextBoxDavid()
        Me.SaveUpdateBtn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StokTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NamaBrgTxt = New TextBox_Ver1.TextBoxDavid()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CariTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToOrderColumns = True
        Me.DGV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Location = New System.Drawing.Point(10, 60)
        Me.DGV.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DGV.MultiSelect = False
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(980, 271)
        Me.DGV.TabIndex = 3
        Me.DGV.TabStop = False
        '
        'CariTxt
        '
        Me.CariTxt.BeforeTouchSize = New System.Drawing.Size(521, 22)
        Me.CariTxt.Location = New System.Drawing.Point(179, 37)
        Me.CariTxt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CariTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.CariTxt.Name = "CariTxt"
        Me.CariTxt.Size = New System.Drawing.Size(521, 22)
        Me.CariTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.CariTxt.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Cari Nama / Kode Barang [F7]"
        '
        'TutupBtn
        '
        Me.TutupBtn.BackColor = System.Drawing.Color.White
        Me.TutupBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TutupBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TutupBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TutupBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TutupBtn.ForeColor = System.Drawing.Color.Black
        Me.TutupBtn.Image = CType(resources.GetObject("TutupBtn.Image"), System.Drawing.Image)
        Me.TutupBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TutupBtn.Location = New System.Drawing.Point(846, 336)
        Me.TutupBtn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(144, 46)
        Me.TutupBtn.TabIndex = 4
        Me.TutupBtn.Text = "  &Tutup Form [ESC]"
        Me.TutupBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TutupBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.TutupBtn.UseVisualStyleBackColor = False
        '
        'UpdateStokBtn
        '
        Me.UpdateStokBtn.BackColor = System.Drawing.Color.White
        Me.UpdateStokBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.UpdateStokBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.UpdateStokBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.UpdateStokBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateStokBtn.ForeColor = System.Drawing.Color.Black
        Me.UpdateStokBtn.Image = CType(resources.GetObject("UpdateStokBtn.Image"), System.Drawing.Image)
        Me.UpdateStokBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UpdateStokBtn.Location = New System.Drawing.Point(829, 20)
        Me.UpdateStokBtn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UpdateStokBtn.Name = "UpdateStokBtn"
        Me.UpdateStokBtn.Size = New System.Drawing.Size(161, 36)
        Me.UpdateStokBtn.TabIndex = 5
        Me.UpdateStokBtn.Text = "  &Update Stok Manual"
        Me.UpdateStokBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UpdateStokBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.UpdateStokBtn.UseVisualStyleBackColor = False
        Me.UpdateStokBtn.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.KodebrgTxt)
        Me.GroupBox1.Controls.Add(Me.SaveUpdateBtn)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.StokTxt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NamaBrgTxt)
        Me.GroupBox1.Location = New System.Drawing.Point(701, 60)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(288, 271)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Update Stok"
        Me.GroupBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Kode Barang"
        '
        'KodebrgTxt
        '
        Me.KodebrgTxt.BackColor = System.Drawing.Color.White
        Me.KodebrgTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KodebrgTxt.Enabled = False
        Me.KodebrgTxt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KodebrgTxt.ForeColor = System.Drawing.Color.Black
        Me.KodebrgTxt.FormatNumber = False
        Me.KodebrgTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KodebrgTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.KodebrgTxt.Location = New System.Drawing.Point(89, 37)
        Me.KodebrgTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.KodebrgTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.KodebrgTxt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KodebrgTxt.MouseGone = System.Drawing.Color.White
        Me.KodebrgTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KodebrgTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.KodebrgTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KodebrgTxt.Name = "KodebrgTxt"
        Me.KodebrgTxt.Size = New System.Drawing.Size(194, 29)
        Me.KodebrgTxt.TabIndex = 7
        Me.KodebrgTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Normal
        '
        'SaveUpdateBtn
        '
        Me.SaveUpdateBtn.BackColor = System.Drawing.Color.White
        Me.SaveUpdateBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.SaveUpdateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.SaveUpdateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.SaveUpdateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveUpdateBtn.ForeColor = System.Drawing.Color.Black
        Me.SaveUpdateBtn.Image = CType(resources.GetObject("SaveUpdateBtn.Image"), System.Drawing.Image)
        Me.SaveUpdateBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveUpdateBtn.Location = New System.Drawing.Point(90, 142)
        Me.SaveUpdateBtn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SaveUpdateBtn.Name = "SaveUpdateBtn"
        Me.SaveUpdateBtn.Size = New System.Drawing.Size(153, 36)
        Me.SaveUpdateBtn.TabIndex = 6
        Me.SaveUpdateBtn.Text = "  &Update Stok Manual"
        Me.SaveUpdateBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SaveUpdateBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.SaveUpdateBtn.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Stok"
        '
        'StokTxt
        '
        Me.StokTxt.BackColor = System.Drawing.Color.White
        Me.StokTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StokTxt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StokTxt.ForeColor = System.Drawing.Color.Black
        Me.StokTxt.FormatNumber = False
        Me.StokTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.StokTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.StokTxt.Location = New System.Drawing.Point(90, 104)
        Me.StokTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.StokTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.StokTxt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StokTxt.MouseGone = System.Drawing.Color.White
        Me.StokTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.StokTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.StokTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.StokTxt.Name = "StokTxt"
        Me.StokTxt.Size = New System.Drawing.Size(77, 29)
        Me.StokTxt.TabIndex = 2
        Me.StokTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.StokTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Angka
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nama Barang"
        '
        'NamaBrgTxt
        '
        Me.NamaBrgTxt.BackColor = System.Drawing.Color.White
        Me.NamaBrgTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NamaBrgTxt.Enabled = False
        Me.NamaBrgTxt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NamaBrgTxt.ForeColor = System.Drawing.Color.Black
        Me.NamaBrgTxt.FormatNumber = False
        Me.NamaBrgTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.NamaBrgTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.NamaBrgTxt.Location = New System.Drawing.Point(89, 63)
        Me.NamaBrgTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.NamaBrgTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.NamaBrgTxt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NamaBrgTxt.MouseGone = System.Drawing.Color.White
        Me.NamaBrgTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.NamaBrgTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.NamaBrgTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.NamaBrgTxt.Name = "NamaBrgTxt"
        Me.NamaBrgTxt.Size = New System.Drawing.Size(194, 29)
        Me.NamaBrgTxt.TabIndex = 0
        Me.NamaBrgTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Normal
        '
        'CariBarang
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 382)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UpdateStokBtn)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CariTxt)
        Me.Controls.Add(Me.DGV)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "CariBarang"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari Barang"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CariTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DGV As DataGridView
    Friend WithEvents CariTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Label1 As Label
    Friend WithEvents TutupBtn As Button
    Friend WithEvents UpdateStokBtn As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents StokTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label2 As Label
    Friend WithEvents NamaBrgTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents SaveUpdateBtn As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents KodebrgTxt As TextBox_Ver1.TextBoxDavid
End Class

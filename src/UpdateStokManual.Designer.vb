<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateStokManual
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateStokManual))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StokTxt = New Syncfusion.Windows.Forms.Tools.DoubleTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.KodebrgTxt = New TextBox_Ver1.TextBoxDavid()
        Me.SaveUpdateBtn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NamaBrgTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CariTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.UpdateStokBtn = New System.Windows.Forms.Button()
        Me.TutupBtn = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboStok = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.StokTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CariTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboStok)
        Me.GroupBox1.Controls.Add(Me.StokTxt)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.KodebrgTxt)
        Me.GroupBox1.Controls.Add(Me.SaveUpdateBtn)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NamaBrgTxt)
        Me.GroupBox1.Location = New System.Drawing.Point(948, 92)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(288, 271)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Update Stok"
        Me.GroupBox1.Visible = False
        '
        'StokTxt
        '
        Me.StokTxt.BeforeTouchSize = New System.Drawing.Size(100, 25)
        Me.StokTxt.DoubleValue = 1.0R
        Me.StokTxt.Location = New System.Drawing.Point(100, 96)
        Me.StokTxt.Name = "StokTxt"
        Me.StokTxt.Size = New System.Drawing.Size(100, 25)
        Me.StokTxt.TabIndex = 9
        Me.StokTxt.Text = "1,00"
        Me.StokTxt.ThemeName = "Default"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 19)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Kode Barang"
        '
        'KodebrgTxt
        '
        Me.KodebrgTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.Normal
        Me.KodebrgTxt.BackColor = System.Drawing.Color.White
        Me.KodebrgTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KodebrgTxt.Enabled = False
        Me.KodebrgTxt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KodebrgTxt.ForeColor = System.Drawing.Color.Black
        Me.KodebrgTxt.FormatNumber = False
        Me.KodebrgTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KodebrgTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.KodebrgTxt.Location = New System.Drawing.Point(100, 36)
        Me.KodebrgTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.KodebrgTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.KodebrgTxt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.KodebrgTxt.MouseGone = System.Drawing.Color.White
        Me.KodebrgTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KodebrgTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.KodebrgTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KodebrgTxt.Name = "KodebrgTxt"
        Me.KodebrgTxt.Size = New System.Drawing.Size(121, 29)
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
        Me.SaveUpdateBtn.Location = New System.Drawing.Point(88, 211)
        Me.SaveUpdateBtn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SaveUpdateBtn.Name = "SaveUpdateBtn"
        Me.SaveUpdateBtn.Size = New System.Drawing.Size(192, 45)
        Me.SaveUpdateBtn.TabIndex = 6
        Me.SaveUpdateBtn.Text = "  &Update Stok Manual"
        Me.SaveUpdateBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SaveUpdateBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.SaveUpdateBtn.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 19)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Stok"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nama Barang"
        '
        'NamaBrgTxt
        '
        Me.NamaBrgTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.Normal
        Me.NamaBrgTxt.BackColor = System.Drawing.Color.White
        Me.NamaBrgTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NamaBrgTxt.Enabled = False
        Me.NamaBrgTxt.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NamaBrgTxt.ForeColor = System.Drawing.Color.Black
        Me.NamaBrgTxt.FormatNumber = False
        Me.NamaBrgTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.NamaBrgTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.NamaBrgTxt.Location = New System.Drawing.Point(100, 62)
        Me.NamaBrgTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.NamaBrgTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.NamaBrgTxt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NamaBrgTxt.MouseGone = System.Drawing.Color.White
        Me.NamaBrgTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.NamaBrgTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.NamaBrgTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.NamaBrgTxt.Name = "NamaBrgTxt"
        Me.NamaBrgTxt.Size = New System.Drawing.Size(180, 29)
        Me.NamaBrgTxt.TabIndex = 0
        Me.NamaBrgTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Normal
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 19)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Cari Nama / Kode Barang [F7]"
        '
        'CariTxt
        '
        Me.CariTxt.BeforeTouchSize = New System.Drawing.Size(100, 25)
        Me.CariTxt.Location = New System.Drawing.Point(203, 65)
        Me.CariTxt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CariTxt.Name = "CariTxt"
        Me.CariTxt.Size = New System.Drawing.Size(470, 25)
        Me.CariTxt.TabIndex = 7
        Me.CariTxt.ThemeName = "Default"
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToOrderColumns = True
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Location = New System.Drawing.Point(6, 92)
        Me.DGV.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DGV.MultiSelect = False
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(1230, 365)
        Me.DGV.TabIndex = 8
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
        Me.UpdateStokBtn.Location = New System.Drawing.Point(1038, 52)
        Me.UpdateStokBtn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UpdateStokBtn.Name = "UpdateStokBtn"
        Me.UpdateStokBtn.Size = New System.Drawing.Size(198, 36)
        Me.UpdateStokBtn.TabIndex = 11
        Me.UpdateStokBtn.Text = "  &Update Stok Manual"
        Me.UpdateStokBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UpdateStokBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.UpdateStokBtn.UseVisualStyleBackColor = False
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
        Me.TutupBtn.Location = New System.Drawing.Point(1061, 461)
        Me.TutupBtn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(175, 46)
        Me.TutupBtn.TabIndex = 10
        Me.TutupBtn.Text = "  &Tutup Form [ESC]"
        Me.TutupBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TutupBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.TutupBtn.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(269, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(389, 46)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Sinkronisasi Stok Manual"
        '
        'ComboStok
        '
        Me.ComboStok.FormattingEnabled = True
        Me.ComboStok.Location = New System.Drawing.Point(100, 127)
        Me.ComboStok.Name = "ComboStok"
        Me.ComboStok.Size = New System.Drawing.Size(121, 25)
        Me.ComboStok.TabIndex = 10
        '
        'UpdateStokManual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1248, 518)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UpdateStokBtn)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CariTxt)
        Me.Controls.Add(Me.DGV)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "UpdateStokManual"
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.StokTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CariTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents KodebrgTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents SaveUpdateBtn As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NamaBrgTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents UpdateStokBtn As System.Windows.Forms.Button
    Friend WithEvents TutupBtn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CariTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents StokTxt As Syncfusion.Windows.Forms.Tools.DoubleTextBox
    Friend WithEvents ComboStok As ComboBox
End Class

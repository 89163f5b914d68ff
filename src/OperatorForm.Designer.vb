<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OperatorForm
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OperatorForm))
    Me.DGV = New System.Windows.Forms.DataGridView()
    Me.NamaTxt = New TextBox_Ver1.TextBoxDavid()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.PasswordTxt = New TextBox_Ver1.TextBoxDavid()
    Me.ComboBox1 = New System.Windows.Forms.ComboBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.UserIdTxt = New TextBox_Ver1.TextBoxDavid()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.simpan_btn = New System.Windows.Forms.Button()
    Me.TambahBtn = New System.Windows.Forms.Button()
    CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'DGV
    '
    Me.DGV.AllowUserToAddRows = False
    Me.DGV.AllowUserToDeleteRows = False
    Me.DGV.AllowUserToOrderColumns = True
    Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DGV.Location = New System.Drawing.Point(247, 12)
    Me.DGV.Name = "DGV"
    Me.DGV.ReadOnly = True
    Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.DGV.Size = New System.Drawing.Size(359, 249)
    Me.DGV.TabIndex = 100
    '
    'NamaTxt
    '
    Me.NamaTxt.BackColor = System.Drawing.Color.White
    Me.NamaTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.NamaTxt.FormatNumber = False
    Me.NamaTxt.ForeColor = System.Drawing.Color.Black
    Me.NamaTxt.GotFocusBackground = System.Drawing.Color.LightBlue
    Me.NamaTxt.GotFocusForecolor = System.Drawing.Color.Black
    Me.NamaTxt.Location = New System.Drawing.Point(12, 37)
    Me.NamaTxt.LostFocusBackcolor = System.Drawing.Color.White
    Me.NamaTxt.LostFocusForeColor = System.Drawing.Color.Black
    Me.NamaTxt.MouseGone = System.Drawing.Color.White
    Me.NamaTxt.MouseGoneForeColor = System.Drawing.Color.Black
    Me.NamaTxt.MouseOver = System.Drawing.Color.AliceBlue
    Me.NamaTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
    Me.NamaTxt.Name = "NamaTxt"
    Me.NamaTxt.Size = New System.Drawing.Size(215, 25)
    Me.NamaTxt.TabIndex = 0
    Me.NamaTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Strings
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(12, 15)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(105, 19)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "Nama Operator"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(12, 132)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(67, 19)
    Me.Label2.TabIndex = 4
    Me.Label2.Text = "Password"
    '
    'PasswordTxt
    '
    Me.PasswordTxt.BackColor = System.Drawing.Color.White
    Me.PasswordTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PasswordTxt.FormatNumber = False
    Me.PasswordTxt.ForeColor = System.Drawing.Color.Black
    Me.PasswordTxt.GotFocusBackground = System.Drawing.Color.LightBlue
    Me.PasswordTxt.GotFocusForecolor = System.Drawing.Color.Black
    Me.PasswordTxt.Location = New System.Drawing.Point(12, 154)
    Me.PasswordTxt.LostFocusBackcolor = System.Drawing.Color.White
    Me.PasswordTxt.LostFocusForeColor = System.Drawing.Color.Black
    Me.PasswordTxt.MouseGone = System.Drawing.Color.White
    Me.PasswordTxt.MouseGoneForeColor = System.Drawing.Color.Black
    Me.PasswordTxt.MouseOver = System.Drawing.Color.AliceBlue
    Me.PasswordTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
    Me.PasswordTxt.Name = "PasswordTxt"
    Me.PasswordTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
    Me.PasswordTxt.Size = New System.Drawing.Size(215, 25)
    Me.PasswordTxt.TabIndex = 2
    Me.PasswordTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.TextOnly
    '
    'ComboBox1
    '
    Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBox1.FormattingEnabled = True
    Me.ComboBox1.Items.AddRange(New Object() {"KASIR", "ADMIN"})
    Me.ComboBox1.Location = New System.Drawing.Point(12, 217)
    Me.ComboBox1.Name = "ComboBox1"
    Me.ComboBox1.Size = New System.Drawing.Size(211, 25)
    Me.ComboBox1.TabIndex = 3
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label3.Location = New System.Drawing.Point(8, 195)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(95, 19)
    Me.Label3.TabIndex = 6
    Me.Label3.Text = "Akses Sebagai"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Location = New System.Drawing.Point(12, 70)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(55, 19)
    Me.Label4.TabIndex = 10
    Me.Label4.Text = "User ID"
    '
    'UserIdTxt
    '
    Me.UserIdTxt.BackColor = System.Drawing.Color.White
    Me.UserIdTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.UserIdTxt.FormatNumber = False
    Me.UserIdTxt.ForeColor = System.Drawing.Color.Black
    Me.UserIdTxt.GotFocusBackground = System.Drawing.Color.LightBlue
    Me.UserIdTxt.GotFocusForecolor = System.Drawing.Color.Black
    Me.UserIdTxt.Location = New System.Drawing.Point(12, 92)
    Me.UserIdTxt.LostFocusBackcolor = System.Drawing.Color.White
    Me.UserIdTxt.LostFocusForeColor = System.Drawing.Color.Black
    Me.UserIdTxt.MouseGone = System.Drawing.Color.White
    Me.UserIdTxt.MouseGoneForeColor = System.Drawing.Color.Black
    Me.UserIdTxt.MouseOver = System.Drawing.Color.AliceBlue
    Me.UserIdTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
    Me.UserIdTxt.Name = "UserIdTxt"
    Me.UserIdTxt.Size = New System.Drawing.Size(215, 25)
    Me.UserIdTxt.TabIndex = 1
    Me.UserIdTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.TextOnly
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
    Me.Panel1.Controls.Add(Me.TambahBtn)
    Me.Panel1.Controls.Add(Me.Button2)
    Me.Panel1.Controls.Add(Me.Button1)
    Me.Panel1.Controls.Add(Me.simpan_btn)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel1.Location = New System.Drawing.Point(0, 267)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(618, 66)
    Me.Panel1.TabIndex = 57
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
    Me.Button2.Location = New System.Drawing.Point(365, 13)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(103, 41)
    Me.Button2.TabIndex = 2
    Me.Button2.Text = "&Hapus"
    Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.Button2.UseVisualStyleBackColor = False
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
    Me.Button1.Location = New System.Drawing.Point(474, 13)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(132, 41)
    Me.Button1.TabIndex = 1
    Me.Button1.Text = "&Tutup Form"
    Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.Button1.UseVisualStyleBackColor = False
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
    Me.simpan_btn.Location = New System.Drawing.Point(256, 13)
    Me.simpan_btn.Name = "simpan_btn"
    Me.simpan_btn.Size = New System.Drawing.Size(103, 41)
    Me.simpan_btn.TabIndex = 0
    Me.simpan_btn.Text = "&Simpan "
    Me.simpan_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.simpan_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.simpan_btn.UseVisualStyleBackColor = False
    '
    'TambahBtn
    '
    Me.TambahBtn.BackColor = System.Drawing.Color.White
    Me.TambahBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.TambahBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
    Me.TambahBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
    Me.TambahBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.TambahBtn.ForeColor = System.Drawing.Color.Black
    Me.TambahBtn.Image = CType(resources.GetObject("TambahBtn.Image"), System.Drawing.Image)
    Me.TambahBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.TambahBtn.Location = New System.Drawing.Point(147, 13)
    Me.TambahBtn.Name = "TambahBtn"
    Me.TambahBtn.Size = New System.Drawing.Size(103, 41)
    Me.TambahBtn.TabIndex = 3
    Me.TambahBtn.Text = "&Tambah"
    Me.TambahBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.TambahBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.TambahBtn.UseVisualStyleBackColor = False
    '
    'OperatorForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(618, 333)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.UserIdTxt)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.ComboBox1)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.PasswordTxt)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.NamaTxt)
    Me.Controls.Add(Me.DGV)
    Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.Name = "OperatorForm"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Data Operator"
    CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents DGV As DataGridView
  Friend WithEvents NamaTxt As TextBox_Ver1.TextBoxDavid
  Friend WithEvents Label1 As Label
  Friend WithEvents Label2 As Label
  Friend WithEvents PasswordTxt As TextBox_Ver1.TextBoxDavid
  Friend WithEvents ComboBox1 As ComboBox
  Friend WithEvents Label3 As Label
  Friend WithEvents Label4 As Label
  Friend WithEvents UserIdTxt As TextBox_Ver1.TextBoxDavid
  Friend WithEvents Panel1 As Panel
  Friend WithEvents Button1 As Button
  Friend WithEvents simpan_btn As Button
  Friend WithEvents Button2 As Button
  Friend WithEvents TambahBtn As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShowPeriodeForm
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PasswordTxt = New TextBox_Ver1.TextBoxDavid()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.simpan_btn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 52)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(403, 148)
        Me.DataGridView1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(222, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Pilih Periode Kasir yang Sesuai"
        '
        'PasswordTxt
        '
        Me.PasswordTxt.BackColor = System.Drawing.Color.White
        Me.PasswordTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordTxt.ForeColor = System.Drawing.Color.Black
        Me.PasswordTxt.FormatNumber = False
        Me.PasswordTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.PasswordTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.PasswordTxt.Location = New System.Drawing.Point(425, 76)
        Me.PasswordTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.PasswordTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.PasswordTxt.MouseGone = System.Drawing.Color.White
        Me.PasswordTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.PasswordTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.PasswordTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.PasswordTxt.Name = "PasswordTxt"
        Me.PasswordTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTxt.Size = New System.Drawing.Size(150, 25)
        Me.PasswordTxt.TabIndex = 2
        Me.PasswordTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.NormalBox
        Me.PasswordTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.SendTab
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(421, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 21)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Password User ID"
        '
        'simpan_btn
        '
        Me.simpan_btn.BackColor = System.Drawing.Color.White
        Me.simpan_btn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.simpan_btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.simpan_btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.simpan_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.simpan_btn.ForeColor = System.Drawing.Color.Black
        Me.simpan_btn.Location = New System.Drawing.Point(425, 107)
        Me.simpan_btn.Name = "simpan_btn"
        Me.simpan_btn.Size = New System.Drawing.Size(150, 41)
        Me.simpan_btn.TabIndex = 4
        Me.simpan_btn.Text = "Masuk Penjualan"
        Me.simpan_btn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.simpan_btn.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(425, 154)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 41)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Batal Masuk"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ShowPeriodeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 218)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.simpan_btn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PasswordTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ShowPeriodeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pilih Periode Kasir"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents PasswordTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Label2 As Label
    Friend WithEvents simpan_btn As Button
    Friend WithEvents Button1 As Button
End Class

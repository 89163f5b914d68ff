<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeriodeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PeriodeForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.JumlahAwalKasTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.simpan_btn = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.userIDTxt = New TextBox_Ver1.TextBoxDavid()
        Me.PasswordTxt = New TextBox_Ver1.TextBoxDavid()
        CType(Me.JumlahAwalKasTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Jumlah Kas  Awal"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "User ID"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Password"
        '
        'JumlahAwalKasTxt
        '
        Me.JumlahAwalKasTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.JumlahAwalKasTxt.BeforeTouchSize = New System.Drawing.Size(225, 25)
        Me.JumlahAwalKasTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JumlahAwalKasTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JumlahAwalKasTxt.Location = New System.Drawing.Point(166, 125)
        Me.JumlahAwalKasTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.JumlahAwalKasTxt.Name = "JumlahAwalKasTxt"
        Me.JumlahAwalKasTxt.NullString = ""
        Me.JumlahAwalKasTxt.RemoveDecimalZeros = True
        Me.JumlahAwalKasTxt.Size = New System.Drawing.Size(225, 25)
        Me.JumlahAwalKasTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.[Default]
        Me.JumlahAwalKasTxt.TabIndex = 2
        Me.JumlahAwalKasTxt.Text = "Rp0"
        Me.JumlahAwalKasTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Panel1.Controls.Add(Me.simpan_btn)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 174)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(437, 66)
        Me.Panel1.TabIndex = 50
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
        Me.simpan_btn.Location = New System.Drawing.Point(102, 13)
        Me.simpan_btn.Name = "simpan_btn"
        Me.simpan_btn.Size = New System.Drawing.Size(127, 41)
        Me.simpan_btn.TabIndex = 3
        Me.simpan_btn.Text = "&Buka Periode"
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
        Me.Button6.Location = New System.Drawing.Point(235, 13)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(156, 41)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "  &Batal Buka Kasir"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = False
        '
        'userIDTxt
        '
        Me.userIDTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.EnableTabSwitch
        Me.userIDTxt.BackColor = System.Drawing.Color.White
        Me.userIDTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.userIDTxt.ForeColor = System.Drawing.Color.Black
        Me.userIDTxt.FormatNumber = False
        Me.userIDTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.userIDTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.userIDTxt.Location = New System.Drawing.Point(166, 44)
        Me.userIDTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.userIDTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.userIDTxt.MouseGone = System.Drawing.Color.White
        Me.userIDTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.userIDTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.userIDTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.userIDTxt.Name = "userIDTxt"
        Me.userIDTxt.Size = New System.Drawing.Size(225, 25)
        Me.userIDTxt.TabIndex = 0
        Me.userIDTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Text
        '
        'PasswordTxt
        '
        Me.PasswordTxt.AutoEnter = TextBox_Ver1.TextBoxEnter.EnableTabSwitch
        Me.PasswordTxt.BackColor = System.Drawing.Color.White
        Me.PasswordTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordTxt.ForeColor = System.Drawing.Color.Black
        Me.PasswordTxt.FormatNumber = False
        Me.PasswordTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.PasswordTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.PasswordTxt.Location = New System.Drawing.Point(166, 78)
        Me.PasswordTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.PasswordTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.PasswordTxt.MouseGone = System.Drawing.Color.White
        Me.PasswordTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.PasswordTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.PasswordTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.PasswordTxt.Name = "PasswordTxt"
        Me.PasswordTxt.Size = New System.Drawing.Size(225, 25)
        Me.PasswordTxt.TabIndex = 1
        Me.PasswordTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Text
        '
        'PeriodeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 240)
        Me.Controls.Add(Me.PasswordTxt)
        Me.Controls.Add(Me.userIDTxt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.JumlahAwalKasTxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "PeriodeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "k"
        CType(Me.JumlahAwalKasTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents JumlahAwalKasTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents simpan_btn As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents userIDTxt As TextBox_Ver1.TextBoxDavid
    Friend WithEvents PasswordTxt As TextBox_Ver1.TextBoxDavid
End Class

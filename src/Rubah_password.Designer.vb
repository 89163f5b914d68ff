<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rubah_password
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rubah_password))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.simpan_btn = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.user_label = New System.Windows.Forms.Label()
        Me.Plama_text = New TextBox_Ver1.TextBoxDavid()
        Me.Pbaru_text = New TextBox_Ver1.TextBoxDavid()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(274, 46)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Rubah Password "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 19)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Password Lama"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 19)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Password Baru"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Panel1.Controls.Add(Me.simpan_btn)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 233)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(376, 66)
        Me.Panel1.TabIndex = 49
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
        Me.simpan_btn.Location = New System.Drawing.Point(109, 13)
        Me.simpan_btn.Name = "simpan_btn"
        Me.simpan_btn.Size = New System.Drawing.Size(106, 41)
        Me.simpan_btn.TabIndex = 2
        Me.simpan_btn.Text = "&Rubah"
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
        Me.Button6.Location = New System.Drawing.Point(221, 13)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(131, 41)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "  &Tutup Form"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(316, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 48)
        Me.Button1.TabIndex = 51
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'user_label
        '
        Me.user_label.AutoSize = True
        Me.user_label.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.user_label.ForeColor = System.Drawing.Color.Black
        Me.user_label.Location = New System.Drawing.Point(15, 55)
        Me.user_label.Name = "user_label"
        Me.user_label.Size = New System.Drawing.Size(160, 28)
        Me.user_label.TabIndex = 52
        Me.user_label.Text = "Rubah Password "
        '
        'Plama_text
        '
        Me.Plama_text.BackColor = System.Drawing.Color.White
        Me.Plama_text.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Plama_text.ForeColor = System.Drawing.Color.Black
        Me.Plama_text.FormatNumber = False
        Me.Plama_text.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.Plama_text.GotFocusForecolor = System.Drawing.Color.Black
        Me.Plama_text.Location = New System.Drawing.Point(20, 118)
        Me.Plama_text.LostFocusBackcolor = System.Drawing.Color.White
        Me.Plama_text.LostFocusForeColor = System.Drawing.Color.Black
        Me.Plama_text.MouseGone = System.Drawing.Color.White
        Me.Plama_text.MouseGoneForeColor = System.Drawing.Color.Black
        Me.Plama_text.MouseOver = System.Drawing.Color.AliceBlue
        Me.Plama_text.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.Plama_text.Name = "Plama_text"
        Me.Plama_text.Size = New System.Drawing.Size(310, 25)
        Me.Plama_text.TabIndex = 0
        Me.Plama_text.TextBoxType = TextBox_Ver1.TextBoxTypeOps.MultiLine
        '
        'Pbaru_text
        '
        Me.Pbaru_text.BackColor = System.Drawing.Color.White
        Me.Pbaru_text.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pbaru_text.ForeColor = System.Drawing.Color.Black
        Me.Pbaru_text.FormatNumber = False
        Me.Pbaru_text.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.Pbaru_text.GotFocusForecolor = System.Drawing.Color.Black
        Me.Pbaru_text.Location = New System.Drawing.Point(20, 178)
        Me.Pbaru_text.LostFocusBackcolor = System.Drawing.Color.White
        Me.Pbaru_text.LostFocusForeColor = System.Drawing.Color.Black
        Me.Pbaru_text.MouseGone = System.Drawing.Color.White
        Me.Pbaru_text.MouseGoneForeColor = System.Drawing.Color.Black
        Me.Pbaru_text.MouseOver = System.Drawing.Color.AliceBlue
        Me.Pbaru_text.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.Pbaru_text.Name = "Pbaru_text"
        Me.Pbaru_text.Size = New System.Drawing.Size(310, 25)
        Me.Pbaru_text.TabIndex = 1
        Me.Pbaru_text.TextBoxType = TextBox_Ver1.TextBoxTypeOps.MultiLine
        '
        'Rubah_password
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(376, 299)
        Me.Controls.Add(Me.Pbaru_text)
        Me.Controls.Add(Me.Plama_text)
        Me.Controls.Add(Me.user_label)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Rubah_password"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rubah Password"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents simpan_btn As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents user_label As Label
    Friend WithEvents Plama_text As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Pbaru_text As TextBox_Ver1.TextBoxDavid
End Class

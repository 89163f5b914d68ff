<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login_Form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login_Form))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.simpan_btn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Username_text = New TextBox_Ver1.TextBoxDavid()
        Me.Password_text = New TextBox_Ver1.TextBoxDavid()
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
        Me.Label2.Size = New System.Drawing.Size(190, 46)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Login Form"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.simpan_btn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 196)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 66)
        Me.Panel1.TabIndex = 56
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
        Me.Button1.Location = New System.Drawing.Point(241, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 41)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "&Batal"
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
        Me.simpan_btn.Location = New System.Drawing.Point(132, 13)
        Me.simpan_btn.Name = "simpan_btn"
        Me.simpan_btn.Size = New System.Drawing.Size(103, 41)
        Me.simpan_btn.TabIndex = 2
        Me.simpan_btn.Text = "  &Login"
        Me.simpan_btn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.simpan_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.simpan_btn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 19)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Username"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 19)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "Password"
        '
        'Username_text
        '
        Me.Username_text.AutoEnter = TextBox_Ver1.TextBoxEnter.SendTab
        Me.Username_text.BackColor = System.Drawing.Color.White
        Me.Username_text.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Username_text.ForeColor = System.Drawing.Color.Black
        Me.Username_text.FormatNumber = False
        Me.Username_text.GotFocusBackground = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Username_text.GotFocusForecolor = System.Drawing.Color.Black
        Me.Username_text.Location = New System.Drawing.Point(20, 82)
        Me.Username_text.LostFocusBackcolor = System.Drawing.Color.White
        Me.Username_text.LostFocusForeColor = System.Drawing.Color.Black
        Me.Username_text.MouseGone = System.Drawing.Color.White
        Me.Username_text.MouseGoneForeColor = System.Drawing.Color.Black
        Me.Username_text.MouseOver = System.Drawing.Color.AliceBlue
        Me.Username_text.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.Username_text.Name = "Username_text"
        Me.Username_text.Size = New System.Drawing.Size(326, 25)
        Me.Username_text.TabIndex = 0
        Me.Username_text.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Standard
        '
        'Password_text
        '
        Me.Password_text.AutoEnter = TextBox_Ver1.TextBoxEnter.SendTab
        Me.Password_text.BackColor = System.Drawing.Color.White
        Me.Password_text.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Password_text.ForeColor = System.Drawing.Color.Black
        Me.Password_text.FormatNumber = False
        Me.Password_text.GotFocusBackground = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Password_text.GotFocusForecolor = System.Drawing.Color.Black
        Me.Password_text.Location = New System.Drawing.Point(20, 132)
        Me.Password_text.LostFocusBackcolor = System.Drawing.Color.White
        Me.Password_text.LostFocusForeColor = System.Drawing.Color.Black
        Me.Password_text.MouseGone = System.Drawing.Color.White
        Me.Password_text.MouseGoneForeColor = System.Drawing.Color.Black
        Me.Password_text.MouseOver = System.Drawing.Color.AliceBlue
        Me.Password_text.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.Password_text.Name = "Password_text"
        Me.Password_text.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password_text.Size = New System.Drawing.Size(326, 25)
        Me.Password_text.TabIndex = 1
        Me.Password_text.TextBoxType = TextBox_Ver1.TextBoxTypeOps.Standard
        '
        'Login_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(368, 262)
        Me.ControlBox = False
        Me.Controls.Add(Me.Password_text)
        Me.Controls.Add(Me.Username_text)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Login_Form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents simpan_btn As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Username_text As TextBox_Ver1.TextBoxDavid
    Friend WithEvents Password_text As TextBox_Ver1.TextBoxDavid
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Server_Form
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ServerTxt = New System.Windows.Forms.TextBox()
        Me.DatabaseTxt = New System.Windows.Forms.TextBox()
        Me.UserTxt = New System.Windows.Forms.TextBox()
        Me.PasswordTxt = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.simpan_btn = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Server Database"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Server"
        '
        'ServerTxt
        '
        Me.ServerTxt.Location = New System.Drawing.Point(120, 57)
        Me.ServerTxt.Name = "ServerTxt"
        Me.ServerTxt.Size = New System.Drawing.Size(226, 25)
        Me.ServerTxt.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Database"
        '
        'DatabaseTxt
        '
        Me.DatabaseTxt.Location = New System.Drawing.Point(120, 92)
        Me.DatabaseTxt.Name = "DatabaseTxt"
        Me.DatabaseTxt.Size = New System.Drawing.Size(226, 25)
        Me.DatabaseTxt.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "User"
        '
        'UserTxt
        '
        Me.UserTxt.Location = New System.Drawing.Point(120, 127)
        Me.UserTxt.Name = "UserTxt"
        Me.UserTxt.Size = New System.Drawing.Size(226, 25)
        Me.UserTxt.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Password"
        '
        'PasswordTxt
        '
        Me.PasswordTxt.Location = New System.Drawing.Point(120, 162)
        Me.PasswordTxt.Name = "PasswordTxt"
        Me.PasswordTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTxt.Size = New System.Drawing.Size(226, 25)
        Me.PasswordTxt.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.simpan_btn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 206)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 66)
        Me.Panel1.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(241, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 41)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "&Batal"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'simpan_btn
        '
        Me.simpan_btn.BackColor = System.Drawing.Color.White
        Me.simpan_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.simpan_btn.Location = New System.Drawing.Point(132, 13)
        Me.simpan_btn.Name = "simpan_btn"
        Me.simpan_btn.Size = New System.Drawing.Size(103, 41)
        Me.simpan_btn.TabIndex = 4
        Me.simpan_btn.Text = "&Simpan"
        Me.simpan_btn.UseVisualStyleBackColor = False
        '
        'Server_Form
        '
        Me.AcceptButton = Me.simpan_btn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(368, 272)
        Me.Controls.Add(Me.PasswordTxt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.UserTxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DatabaseTxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ServerTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Server_Form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting Server"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ServerTxt As TextBox
    Friend WithEvents DatabaseTxt As TextBox
    Friend WithEvents UserTxt As TextBox
    Friend WithEvents PasswordTxt As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents simpan_btn As Button
    Friend WithEvents Button1 As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PembayaranForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.JumlahNotaLunas = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.BayarTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.KembaliTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.SimpanBtn = New System.Windows.Forms.Button()
        Me.BatalBtn = New System.Windows.Forms.Button()
        CType(Me.JumlahNotaLunas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BayarTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KembaliTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Total Tagihan"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Bayar Tunai"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 21)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Kembali"
        '
        'JumlahNotaLunas
        '
        Me.JumlahNotaLunas.BackGroundColor = System.Drawing.Color.LightGreen
        Me.JumlahNotaLunas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JumlahNotaLunas.CurrencyDecimalDigits = 0
        Me.JumlahNotaLunas.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JumlahNotaLunas.Location = New System.Drawing.Point(150, 15)
        Me.JumlahNotaLunas.Name = "JumlahNotaLunas"
        Me.JumlahNotaLunas.ReadOnly = True
        Me.JumlahNotaLunas.Size = New System.Drawing.Size(250, 36)
        Me.JumlahNotaLunas.TabIndex = 3
        Me.JumlahNotaLunas.TabStop = False
        Me.JumlahNotaLunas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BayarTxt
        '
        Me.BayarTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BayarTxt.CurrencyDecimalDigits = 0
        Me.BayarTxt.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BayarTxt.Location = New System.Drawing.Point(150, 65)
        Me.BayarTxt.Name = "BayarTxt"
        Me.BayarTxt.Size = New System.Drawing.Size(250, 36)
        Me.BayarTxt.TabIndex = 0
        Me.BayarTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KembaliTxt
        '
        Me.KembaliTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KembaliTxt.CurrencyDecimalDigits = 0
        Me.KembaliTxt.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KembaliTxt.Location = New System.Drawing.Point(150, 115)
        Me.KembaliTxt.Name = "KembaliTxt"
        Me.KembaliTxt.ReadOnly = True
        Me.KembaliTxt.Size = New System.Drawing.Size(250, 36)
        Me.KembaliTxt.TabIndex = 4
        Me.KembaliTxt.TabStop = False
        Me.KembaliTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SimpanBtn
        '
        Me.SimpanBtn.BackColor = System.Drawing.Color.White
        Me.SimpanBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SimpanBtn.Location = New System.Drawing.Point(150, 165)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(140, 41)
        Me.SimpanBtn.TabIndex = 1
        Me.SimpanBtn.Text = "Simpan dan Cetak"
        Me.SimpanBtn.UseVisualStyleBackColor = False
        '
        'BatalBtn
        '
        Me.BatalBtn.BackColor = System.Drawing.Color.White
        Me.BatalBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BatalBtn.Location = New System.Drawing.Point(300, 165)
        Me.BatalBtn.Name = "BatalBtn"
        Me.BatalBtn.Size = New System.Drawing.Size(100, 41)
        Me.BatalBtn.TabIndex = 2
        Me.BatalBtn.Text = "Batal"
        Me.BatalBtn.UseVisualStyleBackColor = False
        '
        'PembayaranForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BatalBtn
        Me.ClientSize = New System.Drawing.Size(420, 222)
        Me.Controls.Add(Me.BatalBtn)
        Me.Controls.Add(Me.SimpanBtn)
        Me.Controls.Add(Me.KembaliTxt)
        Me.Controls.Add(Me.BayarTxt)
        Me.Controls.Add(Me.JumlahNotaLunas)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Name = "PembayaranForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pembayaran"
        CType(Me.JumlahNotaLunas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BayarTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KembaliTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents JumlahNotaLunas As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents BayarTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents KembaliTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents SimpanBtn As System.Windows.Forms.Button
    Friend WithEvents BatalBtn As System.Windows.Forms.Button
End Class

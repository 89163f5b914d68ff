<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrinterForm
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
        Me.PrinterBesarCmb = New System.Windows.Forms.ComboBox()
        Me.PrinterKecilCmb = New System.Windows.Forms.ComboBox()
        Me.PrinterBarcodeCmb = New System.Windows.Forms.ComboBox()
        Me.TestBesarBtn = New System.Windows.Forms.Button()
        Me.TestKecilBtn = New System.Windows.Forms.Button()
        Me.SimpanBtn = New System.Windows.Forms.Button()
        Me.BatalBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Printer Besar (Grosir)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Printer Kecil (Ecer)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Printer Barcode"
        '
        'PrinterBesarCmb
        '
        Me.PrinterBesarCmb.Location = New System.Drawing.Point(170, 22)
        Me.PrinterBesarCmb.Name = "PrinterBesarCmb"
        Me.PrinterBesarCmb.Size = New System.Drawing.Size(250, 25)
        Me.PrinterBesarCmb.TabIndex = 3
        '
        'PrinterKecilCmb
        '
        Me.PrinterKecilCmb.Location = New System.Drawing.Point(170, 62)
        Me.PrinterKecilCmb.Name = "PrinterKecilCmb"
        Me.PrinterKecilCmb.Size = New System.Drawing.Size(250, 25)
        Me.PrinterKecilCmb.TabIndex = 5
        '
        'PrinterBarcodeCmb
        '
        Me.PrinterBarcodeCmb.Location = New System.Drawing.Point(170, 102)
        Me.PrinterBarcodeCmb.Name = "PrinterBarcodeCmb"
        Me.PrinterBarcodeCmb.Size = New System.Drawing.Size(250, 25)
        Me.PrinterBarcodeCmb.TabIndex = 7
        '
        'TestBesarBtn
        '
        Me.TestBesarBtn.BackColor = System.Drawing.Color.White
        Me.TestBesarBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TestBesarBtn.Location = New System.Drawing.Point(430, 20)
        Me.TestBesarBtn.Name = "TestBesarBtn"
        Me.TestBesarBtn.Size = New System.Drawing.Size(60, 29)
        Me.TestBesarBtn.TabIndex = 4
        Me.TestBesarBtn.Text = "Test"
        Me.TestBesarBtn.UseVisualStyleBackColor = False
        '
        'TestKecilBtn
        '
        Me.TestKecilBtn.BackColor = System.Drawing.Color.White
        Me.TestKecilBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TestKecilBtn.Location = New System.Drawing.Point(430, 60)
        Me.TestKecilBtn.Name = "TestKecilBtn"
        Me.TestKecilBtn.Size = New System.Drawing.Size(60, 29)
        Me.TestKecilBtn.TabIndex = 6
        Me.TestKecilBtn.Text = "Test"
        Me.TestKecilBtn.UseVisualStyleBackColor = False
        '
        'SimpanBtn
        '
        Me.SimpanBtn.BackColor = System.Drawing.Color.White
        Me.SimpanBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SimpanBtn.Location = New System.Drawing.Point(170, 145)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(120, 41)
        Me.SimpanBtn.TabIndex = 8
        Me.SimpanBtn.Text = "Simpan"
        Me.SimpanBtn.UseVisualStyleBackColor = False
        '
        'BatalBtn
        '
        Me.BatalBtn.BackColor = System.Drawing.Color.White
        Me.BatalBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BatalBtn.Location = New System.Drawing.Point(300, 145)
        Me.BatalBtn.Name = "BatalBtn"
        Me.BatalBtn.Size = New System.Drawing.Size(120, 41)
        Me.BatalBtn.TabIndex = 9
        Me.BatalBtn.Text = "Batal"
        Me.BatalBtn.UseVisualStyleBackColor = False
        '
        'PrinterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(505, 205)
        Me.Controls.Add(Me.BatalBtn)
        Me.Controls.Add(Me.SimpanBtn)
        Me.Controls.Add(Me.TestKecilBtn)
        Me.Controls.Add(Me.TestBesarBtn)
        Me.Controls.Add(Me.PrinterBarcodeCmb)
        Me.Controls.Add(Me.PrinterKecilCmb)
        Me.Controls.Add(Me.PrinterBesarCmb)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Name = "PrinterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting Printer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PrinterBesarCmb As System.Windows.Forms.ComboBox
    Friend WithEvents PrinterKecilCmb As System.Windows.Forms.ComboBox
    Friend WithEvents PrinterBarcodeCmb As System.Windows.Forms.ComboBox
    Friend WithEvents TestBesarBtn As System.Windows.Forms.Button
    Friend WithEvents TestKecilBtn As System.Windows.Forms.Button
    Friend WithEvents SimpanBtn As System.Windows.Forms.Button
    Friend WithEvents BatalBtn As System.Windows.Forms.Button
End Class

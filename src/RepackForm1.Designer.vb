<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RepackForm1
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
        Me.kodeKurangTxt = New System.Windows.Forms.TextBox()
        Me.namaKurangTxt = New System.Windows.Forms.TextBox()
        Me.satuanKurang = New System.Windows.Forms.TextBox()
        Me.kodeTambahTxt = New System.Windows.Forms.TextBox()
        Me.namaTambahTxt = New System.Windows.Forms.TextBox()
        Me.satuanTambah = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'kodeKurangTxt
        '
        Me.kodeKurangTxt.Location = New System.Drawing.Point(12, 12)
        Me.kodeKurangTxt.Name = "kodeKurangTxt"
        Me.kodeKurangTxt.TabIndex = 0
        '
        'namaKurangTxt
        '
        Me.namaKurangTxt.Location = New System.Drawing.Point(12, 42)
        Me.namaKurangTxt.Name = "namaKurangTxt"
        Me.namaKurangTxt.TabIndex = 1
        '
        'satuanKurang
        '
        Me.satuanKurang.Location = New System.Drawing.Point(12, 72)
        Me.satuanKurang.Name = "satuanKurang"
        Me.satuanKurang.TabIndex = 2
        '
        'kodeTambahTxt
        '
        Me.kodeTambahTxt.Location = New System.Drawing.Point(12, 102)
        Me.kodeTambahTxt.Name = "kodeTambahTxt"
        Me.kodeTambahTxt.TabIndex = 3
        '
        'namaTambahTxt
        '
        Me.namaTambahTxt.Location = New System.Drawing.Point(12, 132)
        Me.namaTambahTxt.Name = "namaTambahTxt"
        Me.namaTambahTxt.TabIndex = 4
        '
        'satuanTambah
        '
        Me.satuanTambah.Location = New System.Drawing.Point(12, 162)
        Me.satuanTambah.Name = "satuanTambah"
        Me.satuanTambah.TabIndex = 5
        '
        'RepackForm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.kodeKurangTxt)
        Me.Controls.Add(Me.namaKurangTxt)
        Me.Controls.Add(Me.satuanKurang)
        Me.Controls.Add(Me.kodeTambahTxt)
        Me.Controls.Add(Me.namaTambahTxt)
        Me.Controls.Add(Me.satuanTambah)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Name = "RepackForm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Repack Barang"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents kodeKurangTxt As System.Windows.Forms.TextBox
    Friend WithEvents namaKurangTxt As System.Windows.Forms.TextBox
    Friend WithEvents satuanKurang As System.Windows.Forms.TextBox
    Friend WithEvents kodeTambahTxt As System.Windows.Forms.TextBox
    Friend WithEvents namaTambahTxt As System.Windows.Forms.TextBox
    Friend WithEvents satuanTambah As System.Windows.Forms.TextBox
End Class

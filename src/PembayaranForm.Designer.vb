<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PembayaranForm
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
        Me.JumlahNotaLunas = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'JumlahNotaLunas
        '
        Me.JumlahNotaLunas.Location = New System.Drawing.Point(12, 12)
        Me.JumlahNotaLunas.Name = "JumlahNotaLunas"
        Me.JumlahNotaLunas.TabIndex = 0
        '
        'PembayaranForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.JumlahNotaLunas)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Name = "PembayaranForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pembayaran"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents JumlahNotaLunas As System.Windows.Forms.TextBox
End Class

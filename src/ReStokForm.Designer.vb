<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReStokForm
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
        Me.components = New System.ComponentModel.Container()
        Me.DGBeli = New System.Windows.Forms.DataGridView()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.btnReStok = New Syncfusion.Windows.Forms.ButtonAdv()
        CType(Me.DGBeli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGBeli
        '
        Me.DGBeli.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGBeli.Location = New System.Drawing.Point(12, 12)
        Me.DGBeli.Name = "DGBeli"
        Me.DGBeli.Size = New System.Drawing.Size(687, 424)
        Me.DGBeli.TabIndex = 0
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 451)
        Me.ProgressBar1.MarqueeAnimationSpeed = 200
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(818, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'btnReStok
        '
        Me.btnReStok.BeforeTouchSize = New System.Drawing.Size(112, 53)
        Me.btnReStok.Location = New System.Drawing.Point(705, 383)
        Me.btnReStok.Name = "btnReStok"
        Me.btnReStok.Size = New System.Drawing.Size(112, 53)
        Me.btnReStok.TabIndex = 2
        Me.btnReStok.Text = "Re-Stok"
        '
        'ReStokForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(818, 474)
        Me.Controls.Add(Me.btnReStok)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.DGBeli)
        Me.Name = "ReStokForm"
        Me.Text = "Re Stok KartuStok"
        CType(Me.DGBeli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGBeli As System.Windows.Forms.DataGridView
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnReStok As Syncfusion.Windows.Forms.ButtonAdv
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InfoMutasi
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AwalDT = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AkhirDT = New System.Windows.Forms.DateTimePicker()
        Me.TampilBtn = New System.Windows.Forms.Button()
        Me.DGV = New System.Windows.Forms.DataGridView()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tanggal"
        '
        'AwalDT
        '
        Me.AwalDT.CustomFormat = "dd-MM-yyyy"
        Me.AwalDT.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.AwalDT.Location = New System.Drawing.Point(75, 12)
        Me.AwalDT.Name = "AwalDT"
        Me.AwalDT.Size = New System.Drawing.Size(130, 25)
        Me.AwalDT.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(211, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "s/d"
        '
        'AkhirDT
        '
        Me.AkhirDT.CustomFormat = "dd-MM-yyyy"
        Me.AkhirDT.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.AkhirDT.Location = New System.Drawing.Point(244, 12)
        Me.AkhirDT.Name = "AkhirDT"
        Me.AkhirDT.Size = New System.Drawing.Size(130, 25)
        Me.AkhirDT.TabIndex = 3
        '
        'TampilBtn
        '
        Me.TampilBtn.Location = New System.Drawing.Point(390, 9)
        Me.TampilBtn.Name = "TampilBtn"
        Me.TampilBtn.Size = New System.Drawing.Size(120, 31)
        Me.TampilBtn.TabIndex = 4
        Me.TampilBtn.Text = "Tampilkan"
        Me.TampilBtn.UseVisualStyleBackColor = True
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Location = New System.Drawing.Point(12, 50)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.Size = New System.Drawing.Size(860, 400)
        Me.DGV.TabIndex = 5
        '
        'InfoMutasi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(884, 462)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.TampilBtn)
        Me.Controls.Add(Me.AkhirDT)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AwalDT)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Name = "InfoMutasi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Terima Mutasi"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents AwalDT As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents AkhirDT As DateTimePicker
    Friend WithEvents TampilBtn As Button
    Friend WithEvents DGV As DataGridView
End Class

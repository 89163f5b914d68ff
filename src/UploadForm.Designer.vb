<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UploadForm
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
        Me.SyncBtn = New System.Windows.Forms.Button()
        Me.TutupBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DGMutasi = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DGMaster = New System.Windows.Forms.DataGridView()
        CType(Me.DGMutasi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SyncBtn
        '
        Me.SyncBtn.Location = New System.Drawing.Point(12, 12)
        Me.SyncBtn.Name = "SyncBtn"
        Me.SyncBtn.Size = New System.Drawing.Size(160, 35)
        Me.SyncBtn.TabIndex = 0
        Me.SyncBtn.Text = "Sync Stok"
        Me.SyncBtn.UseVisualStyleBackColor = True
        '
        'TutupBtn
        '
        Me.TutupBtn.Location = New System.Drawing.Point(178, 12)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(100, 35)
        Me.TutupBtn.TabIndex = 1
        Me.TutupBtn.Text = "Tutup"
        Me.TutupBtn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Riwayat Sinkron Data"
        '
        'DGMaster
        '
        Me.DGMaster.AllowUserToAddRows = False
        Me.DGMaster.AllowUserToDeleteRows = False
        Me.DGMaster.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGMaster.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGMaster.Location = New System.Drawing.Point(12, 80)
        Me.DGMaster.Name = "DGMaster"
        Me.DGMaster.ReadOnly = True
        Me.DGMaster.Size = New System.Drawing.Size(560, 170)
        Me.DGMaster.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 258)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 19)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Riwayat Sinkron Mutasi"
        '
        'DGMutasi
        '
        Me.DGMutasi.AllowUserToAddRows = False
        Me.DGMutasi.AllowUserToDeleteRows = False
        Me.DGMutasi.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGMutasi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGMutasi.Location = New System.Drawing.Point(12, 280)
        Me.DGMutasi.Name = "DGMutasi"
        Me.DGMutasi.ReadOnly = True
        Me.DGMutasi.Size = New System.Drawing.Size(560, 170)
        Me.DGMutasi.TabIndex = 5
        '
        'UploadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(584, 462)
        Me.Controls.Add(Me.DGMutasi)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DGMaster)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.SyncBtn)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Name = "UploadForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sync Stok"
        CType(Me.DGMutasi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SyncBtn As Button
    Friend WithEvents TutupBtn As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents DGMaster As DataGridView
    Friend WithEvents Label2 As Label
    Friend WithEvents DGMutasi As DataGridView
End Class

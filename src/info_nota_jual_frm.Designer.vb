<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class info_nota_jual_frm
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
        Me.CustomerTxt = New System.Windows.Forms.TextBox()
        Me.DariDT = New System.Windows.Forms.DateTimePicker()
        Me.SampaiDT = New System.Windows.Forms.DateTimePicker()
        Me.TampilBtn = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DG1 = New System.Windows.Forms.DataGridView()
        Me.DG2 = New System.Windows.Forms.DataGridView()
        Me.TutupBtn = New System.Windows.Forms.Button()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Customer"
        '
        'CustomerTxt
        '
        Me.CustomerTxt.Location = New System.Drawing.Point(90, 17)
        Me.CustomerTxt.Name = "CustomerTxt"
        Me.CustomerTxt.Size = New System.Drawing.Size(220, 25)
        Me.CustomerTxt.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(330, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Tanggal"
        '
        'DariDT
        '
        Me.DariDT.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DariDT.Location = New System.Drawing.Point(395, 17)
        Me.DariDT.Name = "DariDT"
        Me.DariDT.Size = New System.Drawing.Size(130, 25)
        Me.DariDT.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(532, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 19)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "s/d"
        '
        'SampaiDT
        '
        Me.SampaiDT.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SampaiDT.Location = New System.Drawing.Point(565, 17)
        Me.SampaiDT.Name = "SampaiDT"
        Me.SampaiDT.Size = New System.Drawing.Size(130, 25)
        Me.SampaiDT.TabIndex = 5
        '
        'TampilBtn
        '
        Me.TampilBtn.BackColor = System.Drawing.Color.White
        Me.TampilBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TampilBtn.Location = New System.Drawing.Point(710, 14)
        Me.TampilBtn.Name = "TampilBtn"
        Me.TampilBtn.Size = New System.Drawing.Size(110, 31)
        Me.TampilBtn.TabIndex = 6
        Me.TampilBtn.Text = "Tampilkan"
        Me.TampilBtn.UseVisualStyleBackColor = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(12, 58)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DG1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DG2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1035, 350)
        Me.SplitContainer1.SplitterDistance = 480
        Me.SplitContainer1.TabIndex = 7
        '
        'DG1
        '
        Me.DG1.AllowUserToAddRows = False
        Me.DG1.AllowUserToDeleteRows = False
        Me.DG1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DG1.Location = New System.Drawing.Point(0, 0)
        Me.DG1.Name = "DG1"
        Me.DG1.ReadOnly = True
        Me.DG1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG1.Size = New System.Drawing.Size(480, 350)
        Me.DG1.TabIndex = 0
        '
        'DG2
        '
        Me.DG2.AllowUserToAddRows = False
        Me.DG2.AllowUserToDeleteRows = False
        Me.DG2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DG2.Location = New System.Drawing.Point(0, 0)
        Me.DG2.Name = "DG2"
        Me.DG2.ReadOnly = True
        Me.DG2.Size = New System.Drawing.Size(551, 350)
        Me.DG2.TabIndex = 0
        '
        'TutupBtn
        '
        Me.TutupBtn.BackColor = System.Drawing.Color.White
        Me.TutupBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TutupBtn.Location = New System.Drawing.Point(927, 417)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(120, 41)
        Me.TutupBtn.TabIndex = 8
        Me.TutupBtn.Text = "Tutup"
        Me.TutupBtn.UseVisualStyleBackColor = False
        '
        'info_nota_jual_frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1060, 470)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TampilBtn)
        Me.Controls.Add(Me.SampaiDT)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DariDT)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CustomerTxt)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Name = "info_nota_jual_frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info Penjualan"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CustomerTxt As System.Windows.Forms.TextBox
    Friend WithEvents DariDT As System.Windows.Forms.DateTimePicker
    Friend WithEvents SampaiDT As System.Windows.Forms.DateTimePicker
    Friend WithEvents TampilBtn As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DG1 As System.Windows.Forms.DataGridView
    Friend WithEvents DG2 As System.Windows.Forms.DataGridView
    Friend WithEvents TutupBtn As System.Windows.Forms.Button
End Class

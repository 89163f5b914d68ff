<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PendingForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PendingForm))
        Me.PembayaranBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DG1 = New System.Windows.Forms.DataGridView()
        Me.DG2 = New System.Windows.Forms.DataGridView()
        Me.HapusItem = New System.Windows.Forms.Button()
        Me.TutupBtn = New System.Windows.Forms.Button()
        Me.ChkExp = New Syncfusion.Windows.Forms.Tools.CheckBoxAdv()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkExp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PembayaranBtn
        '
        Me.PembayaranBtn.BackColor = System.Drawing.Color.White
        Me.PembayaranBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.PembayaranBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PembayaranBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PembayaranBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PembayaranBtn.ForeColor = System.Drawing.Color.Black
        Me.PembayaranBtn.Image = CType(resources.GetObject("PembayaranBtn.Image"), System.Drawing.Image)
        Me.PembayaranBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PembayaranBtn.Location = New System.Drawing.Point(711, 317)
        Me.PembayaranBtn.Name = "PembayaranBtn"
        Me.PembayaranBtn.Size = New System.Drawing.Size(188, 41)
        Me.PembayaranBtn.TabIndex = 8
        Me.PembayaranBtn.Text = "Load Transaksi Pending"
        Me.PembayaranBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PembayaranBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PembayaranBtn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(363, 46)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Data Pending Transaksi"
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
        Me.SplitContainer1.Size = New System.Drawing.Size(1035, 250)
        Me.SplitContainer1.SplitterDistance = 520
        Me.SplitContainer1.TabIndex = 10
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
        Me.DG1.Size = New System.Drawing.Size(520, 250)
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
        Me.DG2.Size = New System.Drawing.Size(511, 250)
        Me.DG2.TabIndex = 0
        '
        'HapusItem
        '
        Me.HapusItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HapusItem.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.HapusItem.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.HapusItem.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.HapusItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HapusItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HapusItem.ForeColor = System.Drawing.Color.White
        Me.HapusItem.Image = CType(resources.GetObject("HapusItem.Image"), System.Drawing.Image)
        Me.HapusItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HapusItem.Location = New System.Drawing.Point(12, 323)
        Me.HapusItem.Name = "HapusItem"
        Me.HapusItem.Size = New System.Drawing.Size(161, 41)
        Me.HapusItem.TabIndex = 56
        Me.HapusItem.Text = "  Hapus Pending Tran"
        Me.HapusItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HapusItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.HapusItem.UseVisualStyleBackColor = False
        '
        'TutupBtn
        '
        Me.TutupBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TutupBtn.BackColor = System.Drawing.Color.White
        Me.TutupBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TutupBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TutupBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TutupBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TutupBtn.ForeColor = System.Drawing.Color.Black
        Me.TutupBtn.Image = CType(resources.GetObject("TutupBtn.Image"), System.Drawing.Image)
        Me.TutupBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TutupBtn.Location = New System.Drawing.Point(905, 314)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(142, 44)
        Me.TutupBtn.TabIndex = 57
        Me.TutupBtn.Text = "   &Tutup Form "
        Me.TutupBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TutupBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.TutupBtn.UseVisualStyleBackColor = False
        '
        'ChkExp
        '
        Me.ChkExp.BeforeTouchSize = New System.Drawing.Size(234, 21)
        Me.ChkExp.Location = New System.Drawing.Point(813, 31)
        Me.ChkExp.Name = "ChkExp"
        Me.ChkExp.Size = New System.Drawing.Size(234, 21)
        Me.ChkExp.TabIndex = 59
        Me.ChkExp.Text = "Cetang Menampilkan Data Expired"
        '
        'PendingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 376)
        Me.Controls.Add(Me.ChkExp)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.HapusItem)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PembayaranBtn)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "PendingForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkExp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PembayaranBtn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DG1 As System.Windows.Forms.DataGridView
    Friend WithEvents DG2 As System.Windows.Forms.DataGridView
    Friend WithEvents HapusItem As Button
    Friend WithEvents TutupBtn As Button
    Friend WithEvents ChkExp As Syncfusion.Windows.Forms.Tools.CheckBoxAdv
End Class

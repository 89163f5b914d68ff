<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApplyForm
    Inherits Global.Syncfusion.Windows.Forms.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ApplyForm))
        Me.SplitContainerAdv1 = New Syncfusion.Windows.Forms.Tools.SplitContainerAdv()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.JmlLabel = New System.Windows.Forms.Label()
        Me.JUmlahLabel = New System.Windows.Forms.Label()
        Me.ProgressLabel = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ApplyBtn = New System.Windows.Forms.Button()
        Me.TutupForm = New System.Windows.Forms.Button()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        CType(Me.SplitContainerAdv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerAdv1.Panel1.SuspendLayout()
        Me.SplitContainerAdv1.Panel2.SuspendLayout()
        Me.SplitContainerAdv1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerAdv1
        '
        Me.SplitContainerAdv1.BeforeTouchSize = 7
        Me.SplitContainerAdv1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerAdv1.FixedPanel = Syncfusion.Windows.Forms.Tools.Enums.FixedPanel.Panel1
        Me.SplitContainerAdv1.IsSplitterFixed = True
        Me.SplitContainerAdv1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerAdv1.Name = "SplitContainerAdv1"
        Me.SplitContainerAdv1.Orientation = System.Windows.Forms.Orientation.Vertical
        '
        'SplitContainerAdv1.Panel1
        '
        Me.SplitContainerAdv1.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainerAdv1.Panel2
        '
        Me.SplitContainerAdv1.Panel2.Controls.Add(Me.JmlLabel)
        Me.SplitContainerAdv1.Panel2.Controls.Add(Me.JUmlahLabel)
        Me.SplitContainerAdv1.Panel2.Controls.Add(Me.ProgressLabel)
        Me.SplitContainerAdv1.Panel2.Controls.Add(Me.ProgressBar1)
        Me.SplitContainerAdv1.Panel2.Controls.Add(Me.ApplyBtn)
        Me.SplitContainerAdv1.Panel2.Controls.Add(Me.TutupForm)
        Me.SplitContainerAdv1.Size = New System.Drawing.Size(881, 447)
        Me.SplitContainerAdv1.SplitterDistance = 369
        Me.SplitContainerAdv1.TabIndex = 0
        Me.SplitContainerAdv1.Text = "SplitContainerAdv1"
        Me.SplitContainerAdv1.ThemeName = "None"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(881, 369)
        Me.DataGridView1.TabIndex = 0
        '
        'JmlLabel
        '
        Me.JmlLabel.AutoSize = True
        Me.JmlLabel.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JmlLabel.Location = New System.Drawing.Point(544, 41)
        Me.JmlLabel.Name = "JmlLabel"
        Me.JmlLabel.Size = New System.Drawing.Size(56, 19)
        Me.JmlLabel.TabIndex = 113
        Me.JmlLabel.Text = "Jumlah "
        '
        'JUmlahLabel
        '
        Me.JUmlahLabel.AutoSize = True
        Me.JUmlahLabel.Location = New System.Drawing.Point(544, 13)
        Me.JUmlahLabel.Name = "JUmlahLabel"
        Me.JUmlahLabel.Size = New System.Drawing.Size(56, 19)
        Me.JUmlahLabel.TabIndex = 112
        Me.JUmlahLabel.Text = "Jumlah "
        '
        'ProgressLabel
        '
        Me.ProgressLabel.AutoSize = True
        Me.ProgressLabel.Location = New System.Drawing.Point(477, 39)
        Me.ProgressLabel.Name = "ProgressLabel"
        Me.ProgressLabel.Size = New System.Drawing.Size(0, 19)
        Me.ProgressLabel.TabIndex = 111
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 13)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(514, 23)
        Me.ProgressBar1.TabIndex = 110
        '
        'ApplyBtn
        '
        Me.ApplyBtn.BackColor = System.Drawing.Color.White
        Me.ApplyBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ApplyBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ApplyBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ApplyBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ApplyBtn.ForeColor = System.Drawing.Color.Black
        Me.ApplyBtn.Image = CType(resources.GetObject("ApplyBtn.Image"), System.Drawing.Image)
        Me.ApplyBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ApplyBtn.Location = New System.Drawing.Point(621, 13)
        Me.ApplyBtn.Name = "ApplyBtn"
        Me.ApplyBtn.Size = New System.Drawing.Size(121, 47)
        Me.ApplyBtn.TabIndex = 109
        Me.ApplyBtn.Text = "Apply Data"
        Me.ApplyBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ApplyBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ApplyBtn.UseVisualStyleBackColor = False
        '
        'TutupForm
        '
        Me.TutupForm.BackColor = System.Drawing.Color.White
        Me.TutupForm.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TutupForm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TutupForm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.TutupForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TutupForm.ForeColor = System.Drawing.Color.Black
        Me.TutupForm.Image = CType(resources.GetObject("TutupForm.Image"), System.Drawing.Image)
        Me.TutupForm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TutupForm.Location = New System.Drawing.Point(748, 13)
        Me.TutupForm.Name = "TutupForm"
        Me.TutupForm.Size = New System.Drawing.Size(121, 47)
        Me.TutupForm.TabIndex = 108
        Me.TutupForm.Text = "Tutup Form"
        Me.TutupForm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TutupForm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.TutupForm.UseVisualStyleBackColor = False
        '
        'ApplyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(881, 447)
        Me.Controls.Add(Me.SplitContainerAdv1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ApplyForm"
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apply Form"
        Me.SplitContainerAdv1.Panel1.ResumeLayout(False)
        Me.SplitContainerAdv1.Panel2.ResumeLayout(False)
        Me.SplitContainerAdv1.Panel2.PerformLayout()
        CType(Me.SplitContainerAdv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerAdv1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainerAdv1 As Syncfusion.Windows.Forms.Tools.SplitContainerAdv
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ApplyBtn As Button
    Friend WithEvents TutupForm As Button
    Friend WithEvents ProgressLabel As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents JmlLabel As Label
    Friend WithEvents JUmlahLabel As Label
End Class

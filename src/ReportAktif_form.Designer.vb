<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportAktif_form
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TotalJual = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.TotalKeluar = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TotalSaldo = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.JAwal = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.TotalJual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalKeluar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JAwal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(713, 494)
        Me.SplitContainer1.SplitterDistance = 414
        Me.SplitContainer1.TabIndex = 1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(713, 356)
        Me.ReportViewer1.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer2.Size = New System.Drawing.Size(713, 76)
        Me.SplitContainer2.SplitterDistance = 363
        Me.SplitContainer2.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(363, 76)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Cetak"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(0, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(346, 76)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.ReportViewer1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer3.Panel2.Controls.Add(Me.JAwal)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TotalSaldo)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TotalKeluar)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TotalJual)
        Me.SplitContainer3.Size = New System.Drawing.Size(713, 414)
        Me.SplitContainer3.SplitterDistance = 356
        Me.SplitContainer3.TabIndex = 2
        '
        'TotalJual
        '
        Me.TotalJual.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalJual.BeforeTouchSize = New System.Drawing.Size(159, 23)
        Me.TotalJual.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TotalJual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalJual.Location = New System.Drawing.Point(228, 28)
        Me.TotalJual.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalJual.Name = "TotalJual"
        Me.TotalJual.NullString = ""
        Me.TotalJual.ReadOnly = True
        Me.TotalJual.Size = New System.Drawing.Size(159, 23)
        Me.TotalJual.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.TotalJual.TabIndex = 0
        Me.TotalJual.Text = "Rp0"
        Me.TotalJual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalKeluar
        '
        Me.TotalKeluar.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalKeluar.BeforeTouchSize = New System.Drawing.Size(159, 23)
        Me.TotalKeluar.DecimalValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TotalKeluar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalKeluar.Location = New System.Drawing.Point(393, 28)
        Me.TotalKeluar.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalKeluar.Name = "TotalKeluar"
        Me.TotalKeluar.NullString = ""
        Me.TotalKeluar.ReadOnly = True
        Me.TotalKeluar.Size = New System.Drawing.Size(154, 23)
        Me.TotalKeluar.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.TotalKeluar.TabIndex = 1
        Me.TotalKeluar.Text = "Rp1"
        Me.TotalKeluar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(225, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Jumlah Transaksi "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(390, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Kas Keluar"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(550, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Saldo"
        '
        'TotalSaldo
        '
        Me.TotalSaldo.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalSaldo.BeforeTouchSize = New System.Drawing.Size(159, 23)
        Me.TotalSaldo.DecimalValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TotalSaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalSaldo.Location = New System.Drawing.Point(553, 28)
        Me.TotalSaldo.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalSaldo.Name = "TotalSaldo"
        Me.TotalSaldo.NullString = ""
        Me.TotalSaldo.ReadOnly = True
        Me.TotalSaldo.Size = New System.Drawing.Size(154, 23)
        Me.TotalSaldo.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.TotalSaldo.TabIndex = 4
        Me.TotalSaldo.Text = "Rp1"
        Me.TotalSaldo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(60, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Jumlah Awal Kas"
        '
        'JAwal
        '
        Me.JAwal.BackGroundColor = System.Drawing.SystemColors.Window
        Me.JAwal.BeforeTouchSize = New System.Drawing.Size(159, 23)
        Me.JAwal.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JAwal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JAwal.Location = New System.Drawing.Point(63, 28)
        Me.JAwal.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.JAwal.Name = "JAwal"
        Me.JAwal.NullString = ""
        Me.JAwal.ReadOnly = True
        Me.JAwal.Size = New System.Drawing.Size(159, 23)
        Me.JAwal.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.JAwal.TabIndex = 6
        Me.JAwal.Text = "Rp0"
        Me.JAwal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ReportAktif_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 494)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "ReportAktif_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ReportAktif_form"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.TotalJual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalKeluar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JAwal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents TotalKeluar As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents TotalJual As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TotalSaldo As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents JAwal As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
End Class

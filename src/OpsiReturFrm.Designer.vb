<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpsiReturFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OpsiReturFrm))
        Me.RadioTukar = New Syncfusion.Windows.Forms.Tools.RadioButtonAdv()
        Me.RadioRusak = New Syncfusion.Windows.Forms.Tools.RadioButtonAdv()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.RadioTukar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioRusak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadioTukar
        '
        Me.RadioTukar.BeforeTouchSize = New System.Drawing.Size(205, 42)
        Me.RadioTukar.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioTukar.Location = New System.Drawing.Point(30, 12)
        Me.RadioTukar.MetroColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.RadioTukar.Name = "RadioTukar"
        Me.RadioTukar.Size = New System.Drawing.Size(205, 42)
        Me.RadioTukar.Style = Syncfusion.Windows.Forms.Tools.RadioButtonAdvStyle.Metro
        Me.RadioTukar.TabIndex = 0
        Me.RadioTukar.Text = "Barang di Tukar"
        Me.RadioTukar.ThemesEnabled = False
        '
        'RadioRusak
        '
        Me.RadioRusak.BeforeTouchSize = New System.Drawing.Size(172, 42)
        Me.RadioRusak.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioRusak.Location = New System.Drawing.Point(261, 12)
        Me.RadioRusak.MetroColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.RadioRusak.Name = "RadioRusak"
        Me.RadioRusak.Size = New System.Drawing.Size(172, 42)
        Me.RadioRusak.Style = Syncfusion.Windows.Forms.Tools.RadioButtonAdvStyle.Metro
        Me.RadioRusak.TabIndex = 1
        Me.RadioRusak.Text = "Barang Rusak"
        Me.RadioRusak.ThemesEnabled = False
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(326, 79)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 36)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Pilih"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpsiReturFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionFont = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.ClientSize = New System.Drawing.Size(462, 116)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioRusak)
        Me.Controls.Add(Me.RadioTukar)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "OpsiReturFrm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kenapa Barang Di Retur"
        CType(Me.RadioTukar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioRusak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RadioTukar As Syncfusion.Windows.Forms.Tools.RadioButtonAdv
    Friend WithEvents RadioRusak As Syncfusion.Windows.Forms.Tools.RadioButtonAdv
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BackupRestoreFrm
    Inherits Syncfusion.Windows.Forms.MetroForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextBoxExt1 = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.BtnBackup = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.BtnRestore = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonAdv1 = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.CheckBoxAdv1 = New Syncfusion.Windows.Forms.Tools.CheckBoxAdv()
        CType(Me.TextBoxExt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBoxAdv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxExt1
        '
        Me.TextBoxExt1.BeforeTouchSize = New System.Drawing.Size(334, 23)
        Me.TextBoxExt1.Enabled = False
        Me.TextBoxExt1.Location = New System.Drawing.Point(36, 18)
        Me.TextBoxExt1.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TextBoxExt1.Name = "TextBoxExt1"
        Me.TextBoxExt1.Size = New System.Drawing.Size(334, 23)
        Me.TextBoxExt1.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.TextBoxExt1.TabIndex = 0
        '
        'BtnBackup
        '
        Me.BtnBackup.BeforeTouchSize = New System.Drawing.Size(95, 27)
        Me.BtnBackup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnBackup.IsBackStageButton = False
        Me.BtnBackup.Location = New System.Drawing.Point(36, 47)
        Me.BtnBackup.Name = "BtnBackup"
        Me.BtnBackup.Size = New System.Drawing.Size(95, 27)
        Me.BtnBackup.TabIndex = 2
        Me.BtnBackup.Text = "Backup Manual"
        '
        'BtnRestore
        '
        Me.BtnRestore.BeforeTouchSize = New System.Drawing.Size(95, 27)
        Me.BtnRestore.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnRestore.IsBackStageButton = False
        Me.BtnRestore.Location = New System.Drawing.Point(36, 80)
        Me.BtnRestore.Name = "BtnRestore"
        Me.BtnRestore.Size = New System.Drawing.Size(95, 27)
        Me.BtnRestore.TabIndex = 3
        Me.BtnRestore.Text = "Retore"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Sql File | *.Sql"
        '
        'ButtonAdv1
        '
        Me.ButtonAdv1.BeforeTouchSize = New System.Drawing.Size(88, 27)
        Me.ButtonAdv1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonAdv1.IsBackStageButton = False
        Me.ButtonAdv1.Location = New System.Drawing.Point(382, 17)
        Me.ButtonAdv1.Name = "ButtonAdv1"
        Me.ButtonAdv1.Size = New System.Drawing.Size(88, 27)
        Me.ButtonAdv1.TabIndex = 4
        Me.ButtonAdv1.Text = "SetFolder"
        '
        'CheckBoxAdv1
        '
        Me.CheckBoxAdv1.BeforeTouchSize = New System.Drawing.Size(235, 21)
        Me.CheckBoxAdv1.Location = New System.Drawing.Point(135, 48)
        Me.CheckBoxAdv1.MetroColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.CheckBoxAdv1.Name = "CheckBoxAdv1"
        Me.CheckBoxAdv1.Size = New System.Drawing.Size(235, 21)
        Me.CheckBoxAdv1.TabIndex = 6
        Me.CheckBoxAdv1.Text = "AutoBackup setalah Aplikasi Berakhir"
        Me.CheckBoxAdv1.ThemesEnabled = False
        '
        'BackupRestoreFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 153)
        Me.Controls.Add(Me.CheckBoxAdv1)
        Me.Controls.Add(Me.ButtonAdv1)
        Me.Controls.Add(Me.BtnRestore)
        Me.Controls.Add(Me.BtnBackup)
        Me.Controls.Add(Me.TextBoxExt1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "BackupRestoreFrm"
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup Restore Database"
        CType(Me.TextBoxExt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBoxAdv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxExt1 As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents BtnBackup As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents BtnRestore As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ButtonAdv1 As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents CheckBoxAdv1 As Syncfusion.Windows.Forms.Tools.CheckBoxAdv
End Class

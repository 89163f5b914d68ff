<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Office2010Form1
    Inherits Syncfusion.Windows.Forms.Office2010Form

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
        Me.KodeBarangTxt = New TextBox_Ver1.TextBoxDavid()
        Me.SuspendLayout()
        '
        'KodeBarangTxt
        '
        Me.KodeBarangTxt.BackColor = System.Drawing.Color.White
        Me.KodeBarangTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KodeBarangTxt.ForeColor = System.Drawing.Color.Black
        Me.KodeBarangTxt.FormatNumber = False
        Me.KodeBarangTxt.GotFocusBackground = System.Drawing.Color.LightBlue
        Me.KodeBarangTxt.GotFocusForecolor = System.Drawing.Color.Black
        Me.KodeBarangTxt.Location = New System.Drawing.Point(12, 55)
        Me.KodeBarangTxt.LostFocusBackcolor = System.Drawing.Color.White
        Me.KodeBarangTxt.LostFocusForeColor = System.Drawing.Color.Black
        Me.KodeBarangTxt.MouseGone = System.Drawing.Color.White
        Me.KodeBarangTxt.MouseGoneForeColor = System.Drawing.Color.Black
        Me.KodeBarangTxt.MouseOver = System.Drawing.Color.AliceBlue
        Me.KodeBarangTxt.MouseOverForeColor = System.Drawing.Color.MidnightBlue
        Me.KodeBarangTxt.Name = "KodeBarangTxt"
        Me.KodeBarangTxt.Size = New System.Drawing.Size(171, 20)
        Me.KodeBarangTxt.TabIndex = 1
        Me.KodeBarangTxt.TextBoxType = TextBox_Ver1.TextBoxTypeOps.EMAIL
        '
        'Office2010Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(722, 264)
        Me.Controls.Add(Me.KodeBarangTxt)
        Me.Name = "Office2010Form1"
        Me.Text = "Form4"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents KodeBarangTxt As TextBox_Ver1.TextBoxDavid
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportarCSV
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtCaminhoArquivoExcel = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtCaminhoArquivoExcel
        '
        Me.txtCaminhoArquivoExcel.Location = New System.Drawing.Point(12, 12)
        Me.txtCaminhoArquivoExcel.Name = "txtCaminhoArquivoExcel"
        Me.txtCaminhoArquivoExcel.Size = New System.Drawing.Size(410, 20)
        Me.txtCaminhoArquivoExcel.TabIndex = 0
        '
        'FrmImportarCSV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 44)
        Me.Controls.Add(Me.txtCaminhoArquivoExcel)
        Me.Name = "FrmImportarCSV"
        Me.Text = "Importar CSV"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCaminhoArquivoExcel As System.Windows.Forms.TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImportarCSV
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtCaminhoArquivoExcel = New System.Windows.Forms.TextBox()
        Me.btAbrir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtCaminhoArquivoExcel
        '
        Me.txtCaminhoArquivoExcel.Location = New System.Drawing.Point(12, 12)
        Me.txtCaminhoArquivoExcel.Name = "txtCaminhoArquivoExcel"
        Me.txtCaminhoArquivoExcel.Size = New System.Drawing.Size(410, 20)
        Me.txtCaminhoArquivoExcel.TabIndex = 0
        '
        'btAbrir
        '
        Me.btAbrir.Location = New System.Drawing.Point(428, 10)
        Me.btAbrir.Name = "btAbrir"
        Me.btAbrir.Size = New System.Drawing.Size(75, 23)
        Me.btAbrir.TabIndex = 1
        Me.btAbrir.Text = "Abrir"
        Me.btAbrir.UseVisualStyleBackColor = True
        '
        'FrmImportarCSV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(515, 44)
        Me.Controls.Add(Me.btAbrir)
        Me.Controls.Add(Me.txtCaminhoArquivoExcel)
        Me.Name = "FrmImportarCSV"
        Me.Text = "Importar CSV"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCaminhoArquivoExcel As System.Windows.Forms.TextBox
    Friend WithEvents btAbrir As System.Windows.Forms.Button
End Class

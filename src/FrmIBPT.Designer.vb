<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIBPT
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btArquivo = New System.Windows.Forms.Button()
        Me.btSair = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 45)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "A tabela IBPT está vencida ou não foi carregada. Selecione o arquivo da tabela IBPT (.csv) para atualizá-la."
        '
        'btArquivo
        '
        Me.btArquivo.Location = New System.Drawing.Point(12, 66)
        Me.btArquivo.Name = "btArquivo"
        Me.btArquivo.Size = New System.Drawing.Size(170, 30)
        Me.btArquivo.TabIndex = 1
        Me.btArquivo.Text = "Selecionar Arquivo IBPT"
        Me.btArquivo.UseVisualStyleBackColor = True
        '
        'btSair
        '
        Me.btSair.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btSair.Location = New System.Drawing.Point(272, 66)
        Me.btSair.Name = "btSair"
        Me.btSair.Size = New System.Drawing.Size(100, 30)
        Me.btSair.TabIndex = 2
        Me.btSair.Text = "Sair"
        Me.btSair.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Tabela IBPT (*.csv)|*.csv|Todos os arquivos (*.*)|*.*"
        Me.OpenFileDialog1.Title = "Arquivo da Tabela IBPT"
        '
        'FrmIBPT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btSair
        Me.ClientSize = New System.Drawing.Size(384, 108)
        Me.Controls.Add(Me.btSair)
        Me.Controls.Add(Me.btArquivo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmIBPT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Atualização da Tabela IBPT"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btArquivo As System.Windows.Forms.Button
    Friend WithEvents btSair As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class procuraprodutos
    Inherits System.Windows.Forms.Form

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
        Me.txtPesquisa = New System.Windows.Forms.TextBox()
        Me.optDescricao = New System.Windows.Forms.RadioButton()
        Me.optReferencia = New System.Windows.Forms.RadioButton()
        Me.optCodigo = New System.Windows.Forms.RadioButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Pesquisar:"
        '
        'txtPesquisa
        '
        Me.txtPesquisa.Location = New System.Drawing.Point(80, 12)
        Me.txtPesquisa.Name = "txtPesquisa"
        Me.txtPesquisa.Size = New System.Drawing.Size(300, 20)
        Me.txtPesquisa.TabIndex = 0
        '
        'optDescricao
        '
        Me.optDescricao.AutoSize = True
        Me.optDescricao.Location = New System.Drawing.Point(395, 13)
        Me.optDescricao.Name = "optDescricao"
        Me.optDescricao.TabIndex = 1
        Me.optDescricao.Text = "Descrição"
        '
        'optReferencia
        '
        Me.optReferencia.AutoSize = True
        Me.optReferencia.Location = New System.Drawing.Point(485, 13)
        Me.optReferencia.Name = "optReferencia"
        Me.optReferencia.TabIndex = 2
        Me.optReferencia.Text = "Referência"
        '
        'optCodigo
        '
        Me.optCodigo.AutoSize = True
        Me.optCodigo.Location = New System.Drawing.Point(580, 13)
        Me.optCodigo.Name = "optCodigo"
        Me.optCodigo.TabIndex = 3
        Me.optCodigo.Text = "Código"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.Location = New System.Drawing.Point(12, 42)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(660, 400)
        Me.DataGridView1.TabIndex = 4
        '
        'procuraprodutos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 454)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.optCodigo)
        Me.Controls.Add(Me.optReferencia)
        Me.Controls.Add(Me.optDescricao)
        Me.Controls.Add(Me.txtPesquisa)
        Me.Controls.Add(Me.Label1)
        Me.Name = "procuraprodutos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pesquisa de Produtos"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPesquisa As System.Windows.Forms.TextBox
    Friend WithEvents optDescricao As System.Windows.Forms.RadioButton
    Friend WithEvents optReferencia As System.Windows.Forms.RadioButton
    Friend WithEvents optCodigo As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class

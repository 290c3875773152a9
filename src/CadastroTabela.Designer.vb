<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CadastroTabela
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDescrição = New System.Windows.Forms.TextBox()
        Me.btIncluir = New System.Windows.Forms.Button()
        Me.btAlterar = New System.Windows.Forms.Button()
        Me.btExcluir = New System.Windows.Forms.Button()
        Me.btSair = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(410, 250)
        Me.DataGridView1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 275)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.Text = "Descrição:"
        '
        'txtDescrição
        '
        Me.txtDescrição.Location = New System.Drawing.Point(76, 272)
        Me.txtDescrição.Name = "txtDescrição"
        Me.txtDescrição.Size = New System.Drawing.Size(346, 20)
        Me.txtDescrição.TabIndex = 1
        '
        'btIncluir
        '
        Me.btIncluir.Location = New System.Drawing.Point(12, 305)
        Me.btIncluir.Name = "btIncluir"
        Me.btIncluir.Size = New System.Drawing.Size(96, 30)
        Me.btIncluir.TabIndex = 2
        Me.btIncluir.Text = "Incluir"
        '
        'btAlterar
        '
        Me.btAlterar.Location = New System.Drawing.Point(117, 305)
        Me.btAlterar.Name = "btAlterar"
        Me.btAlterar.Size = New System.Drawing.Size(96, 30)
        Me.btAlterar.TabIndex = 3
        Me.btAlterar.Text = "Alterar"
        '
        'btExcluir
        '
        Me.btExcluir.Location = New System.Drawing.Point(222, 305)
        Me.btExcluir.Name = "btExcluir"
        Me.btExcluir.Size = New System.Drawing.Size(96, 30)
        Me.btExcluir.TabIndex = 4
        Me.btExcluir.Text = "Excluir"
        '
        'btSair
        '
        Me.btSair.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btSair.Location = New System.Drawing.Point(326, 305)
        Me.btSair.Name = "btSair"
        Me.btSair.Size = New System.Drawing.Size(96, 30)
        Me.btSair.TabIndex = 5
        Me.btSair.Text = "Sair"
        '
        'CadastroTabela
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btSair
        Me.ClientSize = New System.Drawing.Size(434, 347)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDescrição)
        Me.Controls.Add(Me.btIncluir)
        Me.Controls.Add(Me.btAlterar)
        Me.Controls.Add(Me.btExcluir)
        Me.Controls.Add(Me.btSair)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CadastroTabela"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDescrição As System.Windows.Forms.TextBox
    Friend WithEvents btIncluir As System.Windows.Forms.Button
    Friend WithEvents btAlterar As System.Windows.Forms.Button
    Friend WithEvents btExcluir As System.Windows.Forms.Button
    Friend WithEvents btSair As System.Windows.Forms.Button
End Class

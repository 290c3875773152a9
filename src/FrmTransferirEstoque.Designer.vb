<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTransferirEstoque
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
        Me.txtcodpro = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtdescrição = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboEmpresa = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtquantidade = New System.Windows.Forms.TextBox()
        Me.btTransferir = New System.Windows.Forms.Button()
        Me.btSair = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Código"
        '
        'txtcodpro
        '
        Me.txtcodpro.Location = New System.Drawing.Point(120, 12)
        Me.txtcodpro.Name = "txtcodpro"
        Me.txtcodpro.Size = New System.Drawing.Size(120, 20)
        Me.txtcodpro.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Descrição"
        '
        'txtdescrição
        '
        Me.txtdescrição.Location = New System.Drawing.Point(120, 38)
        Me.txtdescrição.Name = "txtdescrição"
        Me.txtdescrição.ReadOnly = True
        Me.txtdescrição.Size = New System.Drawing.Size(300, 20)
        Me.txtdescrição.TabIndex = 3
        Me.txtdescrição.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Empresa destino"
        '
        'ComboEmpresa
        '
        Me.ComboEmpresa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEmpresa.Location = New System.Drawing.Point(120, 64)
        Me.ComboEmpresa.Name = "ComboEmpresa"
        Me.ComboEmpresa.Size = New System.Drawing.Size(300, 21)
        Me.ComboEmpresa.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Quantidade"
        '
        'txtquantidade
        '
        Me.txtquantidade.Location = New System.Drawing.Point(120, 91)
        Me.txtquantidade.Name = "txtquantidade"
        Me.txtquantidade.Size = New System.Drawing.Size(80, 20)
        Me.txtquantidade.TabIndex = 7
        Me.txtquantidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btTransferir
        '
        Me.btTransferir.Location = New System.Drawing.Point(214, 124)
        Me.btTransferir.Name = "btTransferir"
        Me.btTransferir.Size = New System.Drawing.Size(100, 30)
        Me.btTransferir.TabIndex = 8
        Me.btTransferir.Text = "Transferir"
        Me.btTransferir.UseVisualStyleBackColor = True
        '
        'btSair
        '
        Me.btSair.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btSair.Location = New System.Drawing.Point(320, 124)
        Me.btSair.Name = "btSair"
        Me.btSair.Size = New System.Drawing.Size(100, 30)
        Me.btSair.TabIndex = 9
        Me.btSair.Text = "Sair"
        Me.btSair.UseVisualStyleBackColor = True
        '
        'FrmTransferirEstoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btSair
        Me.ClientSize = New System.Drawing.Size(434, 166)
        Me.Controls.Add(Me.btSair)
        Me.Controls.Add(Me.btTransferir)
        Me.Controls.Add(Me.txtquantidade)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboEmpresa)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtdescrição)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtcodpro)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTransferirEstoque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transferência de Estoque"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtcodpro As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtdescrição As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboEmpresa As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtquantidade As System.Windows.Forms.TextBox
    Friend WithEvents btTransferir As System.Windows.Forms.Button
    Friend WithEvents btSair As System.Windows.Forms.Button
End Class

''' <summary>
''' Moves a product quantity from the current company's stock into another company's database. Load
''' lists every other company as a destination. The click validates the input, then calls Movimentar
''' twice: first to add to the destination's entradas, then to add to the local saídas. Only a
''' completed pair of updates is logged.
''' </summary>
Public Class FrmTransferirEstoque

    Private Sub FrmTransferirEstoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        ' The current company is excluded by the parameter, so it cannot be chosen as its own
        ' destination.
        Dim da As New OleDb.OleDbDataAdapter("select código, empresa from empresa where código <> ? order by código", New OleDb.OleDbConnection(BLL.Empresa.ConexaoEmpresas()))
        da.SelectCommand.Parameters.AddWithValue("?", CódigoDaEmpresa)
        da.Fill(dt)
        ComboEmpresa.DisplayMember = "empresa"
        ComboEmpresa.ValueMember = "código"
        ComboEmpresa.DataSource = dt
    End Sub

    Private Sub btTransferir_Click(sender As Object, e As EventArgs) Handles btTransferir.Click
        ' OrElse keeps CDbl from running on non-numeric text, and zero or negative amounts are
        ' rejected as well.
        If Not IsNumeric(txtquantidade.Text) OrElse CDbl(txtquantidade.Text) <= 0 Then
            MsgBox("Informe a quantidade a transferir.", MsgBoxStyle.Exclamation, Text)
            txtquantidade.Focus()
            Exit Sub
        End If
        Dim Produto = New BLL.Produtos().ConsultarProdutoPorCódigo(Trim(txtcodpro.Text))
        If Produto Is Nothing Then
            MsgBox("Produto não cadastrado.", MsgBoxStyle.Exclamation, Text)
            Exit Sub
        End If
        txtdescrição.Text = Produto.estoque_descrição
        If ComboEmpresa.SelectedValue Is Nothing Then
            MsgBox("Escolha a empresa de destino.", MsgBoxStyle.Exclamation, Text)
            Exit Sub
        End If
        Dim Destino = Oempresa.ConsultarEmpresaPorCódigo(ComboEmpresa.SelectedValue)
        Dim cnDestino As String = BLL.Empresa.ConexaoDoBanco(Destino)
        Dim Qtde As Double = CDbl(txtquantidade.Text)
        Try
            ' The destination is updated first because zero affected rows means the code is absent
            ' there, and returning leaves the source untouched. With Qtde 5, destination entradas
            ' grows by 5, then source saídas by 5.
            If Movimentar(cnDestino, "entradas", Qtde, Produto.estoque_codigo) = 0 Then
                MsgBox("Produto não cadastrado na empresa " & ComboEmpresa.Text & ".", MsgBoxStyle.Exclamation, Text)
                Exit Sub
            End If
            Movimentar(ConnectionString, "saídas", Qtde, Produto.estoque_codigo)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Text)
            Exit Sub
        End Try
        MeuLog.log(String.Format(Now & " - Transferência de estoque - " & Trim(NomeDoUsuário).PadRight(20) & " - Produto. " & Produto.estoque_codigo & " - Quantidade: " & Qtde & " - Para: " & ComboEmpresa.Text), App_Path() & "LOGProdutos.dat")
        MsgBox("Transferência efetuada.", MsgBoxStyle.Information, Text)
        txtquantidade.Text = ""
    End Sub

    ''' <summary>Soma a quantidade à coluna (entradas ou saídas) do produto; devolve as linhas alteradas.</summary>
    Private Function Movimentar(ByVal Conexão As String, ByVal Coluna As String, ByVal Qtde As Double, ByVal Codigo As String) As Integer
        ' The column name is concatenated because OleDb parameters cannot name columns. The ?
        ' markers are positional, so Qtde must be added before Codigo.
        Dim comando As New OleDb.OleDbCommand("update produtos set " & Coluna & " = " & Coluna & " + ? where estoque_codigo = ?", New OleDb.OleDbConnection(Conexão))
        comando.Parameters.AddWithValue("?", Qtde)
        comando.Parameters.AddWithValue("?", Codigo)
        comando.Connection.Open()
        Try
            Return comando.ExecuteNonQuery()
        Finally
            comando.Connection.Close()
        End Try
    End Function
End Class

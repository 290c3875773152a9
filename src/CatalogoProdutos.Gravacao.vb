Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the list first, so calling this again for the same combo replaces its items instead
    ''' of appending to them. Each row adds the value of column Campo, and rows where that column is
    ''' DBNull are skipped. On a failure the message shows the SQL text, and the combo keeps
    ''' whatever was added before the error.
    ''' </summary>
    Sub EncheCombo(ByVal Combo As ComboBox, ByVal ComandoSql As String, ByVal Campo As String)
        Combo.Items.Clear()
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        cmd = New OleDb.OleDbCommand(ComandoSql, Conexao)
        Try
            cmd.Connection.Open()
            MyDR2 = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            While MyDR2.Read
                If Not IsDBNull(MyDR2.Item(Campo)) Then Combo.Items.Add(MyDR2.Item(Campo))
            End While
        Catch ex As Exception
            MsgBox("Erro Durante Leitura da Tabela: " & ComandoSql & " " & Err.Description, MsgBoxStyle.Critical)
        Finally
            If Conexao.State = ConnectionState.Open Then Conexao.Close()
        End Try
    End Sub

    ''' <summary>Mostra no combo a descrição da linha que o SQL lê; Codigo recebe o código dela (0 se não há).</summary>
    Sub VerificarCombos(ByVal Combo As ComboBox, ByVal Campo As String, ByRef Codigo As Object, ByVal Tabela As String, ByVal ComandoSql As String)
        ' The combo is blanked and Codigo is set to 0 before the query. So when no row is found,
        ' or the query fails, the caller gets an empty text and code 0.
        Combo.Text = ""
        Codigo = 0
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        cmd = New OleDb.OleDbCommand(ComandoSql, Conexao)
        Try
            cmd.Connection.Open()
            MyDR2 = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            ' Only the first row is used. The text comes from column Campo and the code from the
            ' first column of the select list, whatever its name.
            If MyDR2.Read Then
                Combo.Text = MyDR2.Item(Campo).ToString
                Codigo = MyDR2.Item(0)
            End If
        Catch ex As Exception
            MsgBox("Erro Durante Leitura da Tabela " & Tabela & ": " & Err.Description, MsgBoxStyle.Critical)
        Finally
            If Conexao.State = ConnectionState.Open Then Conexao.Close()
        End Try
    End Sub

    ''' <summary>
    ''' LimparControles unchecks every CheckBox, so CheckAtivo has to be set back to True
    ''' afterwards. If these two lines were swapped, a cleared form would start with the product
    ''' inactive.
    ''' </summary>
    Sub LimparCampos()
        LimparControles(Me)
        CheckAtivo.Checked = True
        PictureBox1.ImageLocation = Nothing
        txtCodigo.Enabled = True
        txtCodigo.Focus()
    End Sub

    Private Sub LimparControles(ByVal Pai As Control)
        ' Recursing into every child reaches controls inside panels, tabs and group boxes. A
        ' DataGridView loses its bound table as well.
        For Each c As Control In Pai.Controls
            If TypeOf c Is TextBox Or TypeOf c Is ComboBox Then c.Text = ""
            If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedIndex = -1 ' Mono's DropDownList keeps it with Text ""
            If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = False
            If TypeOf c Is DataGridView Then CType(c, DataGridView).DataSource = Nothing
            LimparControles(c)
        Next
    End Sub

    Sub ExcluirProduto()
        If Trim(txtCodigo.Text) = "" Then
            MsgBox("Favor Informar Código do Produto.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Any answer other than Yes leaves the product in place. The confirmation shows the
        ' trimmed code and description.
        If MsgBox("Confirma Exclusão do Produto " & Trim(txtCodigo.Text) & " - " & Trim(txtDescricao.Text) & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        MySql = "delete from produtos where estoque_codigo=?"
        cmd = New OleDb.OleDbCommand(MySql, Conexao)
        ' The trimmed code is matched exactly as typed. Unlike SalvarProduto, this does not pad it
        ' to five digits first.
        cmd.Parameters.AddWithValue("?", Trim(txtCodigo.Text))
        Try
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
            ' The log line and the form reset come after ExecuteNonQuery, so they happen only when
            ' the delete did not throw. They still run when no row matched the code.
            MeuLog.log(String.Format(Now & " - " + "Produtos" & "       - " + Trim(NomeDoUsuário).PadRight(20) & " - " + "Excluindo Produto. " + Trim(txtCodigo.Text) + " - " + MySql), App_Path() & "LOGProdutos.dat")
            LimparCampos()
            MsgBox("Produto Excluído.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Erro Durante Exclusão do Produto: " & Err.Description, MsgBoxStyle.Critical)
        Finally
            If Conexao.State = ConnectionState.Open Then Conexao.Close()
        End Try
    End Sub

    ''' <summary>Grava a tela em produtos: insert ("Incluir", com o código já em txtCodigo) ou update ("Alterar").</summary>
    Sub AtualizarProduto()
        Dim Campos() As String = {"estoque_descrição", "estoque_referência", "SKU", "estoque_CodBarras", "estoque_descrição2", "estoque_DescrReduzida",
            "estoque_avista", "estoque_tabela", "estoque_promocao", "estoque_desconto", "estoque_ultqte", "TipoDespesa", "CentroCusto", "CBenef",
            "SubstTributária", "SitTributária", "estoque_Cadastro", "estoque_icms", "Percomissao", "estoque_memo", "Pacote", "estoque_pesoliq",
            "estoque_custoMédio", "estoque_CustoReposição", "estoque_ultcusto", "cfop", "estoque_reserva", "estoque_minimo", "estoque_codfor",
            "SubstMargem", "IcmsSubsTTrib", "NCM", "IcmsBaseCalc", "cest", "PreçoSite", "estoque_figura", "estoque_ativo", "comissionar",
            "estoque_grade", "tributo", "tributoST", "Combustível", "DescANP", "Cubagem", "TipoValidade", "ValidadeDias", "TempoReposição",
            "comprar", "Altura", "Largura", "Comprimento", "estoque_linha", "estoque_setor", "estoque_marca", "estoque_unidade", "estoque_local",
            "Moeda", "TipoProduto", "DesctoMaximo", "CodBarrasCaixa", "CodBarrasCaixaQtde", "CSTPis", "CSTCofins", "SitTribIpi", "ICMSCompra",
            "Cor", "Tamanho", "Modelo", "Composição", "Validade", "CódigoSite", "estoque_margem", "estoque_margem2", "estoque_margem3",
            "IBS_cClassTrib", "IBS_CST", "IBS_AliqIBS", "IBS_AliqCBS"}
        ' The entries of Valores line up one-to-one with Campos, because OleDb binds "?" by
        ' position. Adding or moving a field means changing both arrays at the same index.
        ' SitTributária joins the first character of txtOrigem with the first three of txtSit2:
        ' origin "0 - Nacional" and situation "102 - Simples" give "0102". The CodigoCombo calls
        ' run here, while the array is built, and each one reassigns the shared Conexao and cmd.
        ' That is why the connection for the save is created only afterwards.
        Dim Valores() As Object = {Trim(txtDescricao.Text), Trim(txtReferencia.Text), Trim(txtSKU.Text), Trim(txtCodBarras.Text), txtComplemento.Text, txtReduzida.Text,
            Num(txtAVista.Text), Num(txtTabela.Text), Num(txtPromocao.Text), Num(txtAtacado.Text), Num(txtQteMin.Text), ComboDespesa.Text, ComboCCusto.Text, txtCBenef.Text,
            CheckSubstTrib.Checked, Mid(Trim(txtOrigem.Text), 1, 1) & Trim(Mid(Trim(txtSit2.Text), 1, 3)), Today, Num(txtICMS.Text), Num(txtComissao.Text), txtObservacoes.Text, Num(txtPacote.Text), Num(txtPeso.Text),
            Num(txtCustoMedio.Text), Num(txtCustoCompra.Text), Num(txtÚltimoCusto.Text), txtECF.Text, Num(txtReserva.Text), Num(txtMinimo.Text), txtBaixarEstoque.Text,
            txtLucroIVA.Text, Num(txtSubstTributaria.Text), txtNCM.Text, Num(TxtBaseCalculo.Text), txtCest.Text, Num(txtPreçoSite.Text), txtFigura.Text, CheckAtivo.Checked, CheckNãoComissionar.Checked,
            CheckGrade.Checked, Num(Tributo.Text), Num(TributoST.Text), TxtCombustível.Text, TxtDescANP.Text, Num(TxtCubagem.Text), IIf(ComboTipoValidade.Text = "Validade", "1", "0"), CInt(Num(TxtDiasValidade.Text)), TxtTempoReposição.Text,
            txtComprar.Text, Num(TxtAltura.Text), Num(TxtLargura.Text), Num(TxtComprimento.Text),
            CodigoCombo("linha", "linha_codigo", "linha_descricao", txtLinha.Text), CodigoCombo("setor", "setor_codigo", "setor_descricao", txtSetor.Text),
            CodigoCombo("marca", "código", "marca", txtMarca.Text), txtUnidade.Text, CodigoCombo("localização", "código", "descrição", txtLocalizacao.Text),
            CodigoCombo("moedas", "código", "descrição", txtMoeda.Text), CodigoCombo("tipoproduto", "código", "descrição", txtTipo.Text),
            Num(txtDescMaximo.Text), txtBarrasCaixa.Text, Num(txtBarrasCaixaQtde.Text), txtCstPis.Text, txtCstCofins.Text, txtCSTIPI.Text, Num(txtICMSCompra.Text),
            txtCor.Text, txtTamanho.Text, txtModelo.Text, txtCatalogo.Text, txtValidade.Text, txtCódigoSite.Text, Num(txtMargemAVista.Text), Num(txtMargemTabela.Text), Num(txtMargemPromocao.Text),
            txt_IBS_cClassTrib.Text, combo_IBS_CST.Text, Num(txtAliqIBS.Text), Num(txtAliqCBS.Text)}

        If ws_opção = "Incluir" Then
            ' On insert, four columns are appended: the three stock counters start at 0, and the
            ' code from the screen becomes estoque_codigo.
            Campos = Campos.Concat({"Estoque_Anterior", "Entradas", "Saídas", "estoque_codigo"}).ToArray
            Valores = Valores.Concat({0, 0, 0, Trim(txtCodigo.Text)}).ToArray
            ' The statement gets one "?" per column. With columns a,b it reads "insert into
            ' produtos (a,b) values (?,?)".
            MySql = "insert into produtos (" & Join(Campos, ",") & ") values (" & Join(Enumerable.Repeat("?", Campos.Length).ToArray, ",") & ")"
        Else
            Valores = Valores.Concat({Trim(txtCodigo.Text)}).ToArray
            ' Join with "=?," plus the trailing "=?" gives "set a=?,b=? where estoque_codigo=?".
            ' The code was appended to Valores last, so it binds to the where placeholder.
            MySql = "update produtos set " & Join(Campos, "=?,") & "=? where estoque_codigo=?"
        End If
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        cmd = New OleDb.OleDbCommand(MySql, Conexao)
        ' There is no Try here. An exception from Open or ExecuteNonQuery propagates to the
        ' caller, and SalvarProduto wraps this call in its own Try.
        For Each v In Valores
            cmd.Parameters.AddWithValue("?", v)
        Next
        cmd.Connection.Open()
        cmd.ExecuteNonQuery()
        Conexao.Close()
        MeuLog.log(String.Format(Now & " - " + "Produtos" & "       - " + Trim(NomeDoUsuário).PadRight(20) & " - " + "Salvando Produto. " + Trim(txtCodigo.Text) + " - " + MySql), App_Path() & "LOGProdutos.dat")
        ' Produtos is read back by code after the write, before CamposText runs.
        Produtos = oProdutos.ConsultarProdutoPorCódigo(Trim(txtCodigo.Text))
        CamposText()
        MsgBox("Operação concluída.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' An empty or blank text counts as 0. Any other text goes through CDbl, which follows the
    ''' current culture and throws on non-numeric input.
    ''' </summary>
    Private Function Num(ByVal Texto As String) As Double
        If Trim(Texto) = "" Then Return 0
        Return CDbl(Texto)
    End Function

    ''' <summary>
    ''' The description typed in a combo is looked up in the given table to find its code. When no
    ''' row matches, the function returns the Integer default 0, because the result is never
    ''' assigned.
    ''' </summary>
    Private Function CodigoCombo(ByVal Tabela As String, ByVal CampoCodigo As String, ByVal CampoDescricao As String, ByVal Texto As String) As Integer
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        cmd = New OleDb.OleDbCommand("select " & CampoCodigo & " from " & Tabela & " where " & CampoDescricao & "=?", Conexao)
        cmd.Parameters.AddWithValue("?", Texto)
        cmd.Connection.Open()
        MyDR2 = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        If MyDR2.Read Then CodigoCombo = MyDR2.Item(0)
        Conexao.Close()
    End Function

    Sub VerificarPedidosEmAberto(ByVal Codigo As String)
        ' The Aberto, Reserva and Galpão totals share one query and differ only in the situação
        ' value passed as the second parameter.
        txtPedidos.Text = TotalPedidos("select sum(qte) as total from pedidos where codpro=? and situação=?", Codigo, "Aberto")
    End Sub

    Sub VerificarPedidosEmReserva(ByVal Codigo As String)
        txtReserva.Text = TotalPedidos("select sum(qte) as total from pedidos where codpro=? and situação=?", Codigo, "Reserva")
    End Sub

    Sub VerificarPedidosGalpão(ByVal Codigo As String)
        txtGalpão.Text = TotalPedidos("select sum(qte) as total from pedidos where codpro=? and situação=?", Codigo, "Galpão")
    End Sub

    Sub VerificarPedidosDeCompra(ByVal Codigo As String)
        ' Only purchase lines not fully received are counted, and only their outstanding part: 10
        ' ordered with 4 received adds 6. This query has a single placeholder, so only the code is
        ' passed.
        TxtPedCompra.Text = TotalPedidos("select sum(Quantidade-QtdeRecebida) as total from compras2 where codproduto=? and Quantidade>QtdeRecebida", Codigo)
    End Sub

    ''' <summary>
    ''' The values in Valores are bound to the "?" placeholders in the order given. The result is 0
    ''' when no row matches, when SUM yields DBNull, or when the query fails, so the caller cannot
    ''' tell these cases apart.
    ''' </summary>
    Private Function TotalPedidos(ByVal ComandoSql As String, ByVal ParamArray Valores() As Object) As Double
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        cmd = New OleDb.OleDbCommand(ComandoSql, Conexao)
        For Each v In Valores
            cmd.Parameters.AddWithValue("?", v)
        Next
        Try
            cmd.Connection.Open()
            MyDR2 = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If MyDR2.Read AndAlso Not IsDBNull(MyDR2.Item("total")) Then Return MyDR2.Item("total")
        Catch ex As Exception
            MsgBox("Erro Durante Leitura dos Pedidos: " & Err.Description, MsgBoxStyle.Critical)
        Finally
            If Conexao.State = ConnectionState.Open Then Conexao.Close()
        End Try
        Return 0
    End Function

    ''' <summary>Roda o SQL de alteração em lote no banco de cada empresa de Empresa.mdb; Registros soma as linhas alteradas.</summary>
    Public Sub AtualizarFilial_Lote(ByVal ComandoSql As String, ByVal ParamArray Valores() As Object)
        Dim Lista As New DataTable
        ' The connection to the company list is never opened here. Fill opens and closes it
        ' itself.
        Dim daEmpresas As New OleDb.OleDbDataAdapter("select * from empresa", New OleDb.OleDbConnection(BLL.Empresa.ConexaoEmpresas()))
        daEmpresas.Fill(Lista)
        ' Registros restarts at 0 on each call and afterwards holds the total rows changed across
        ' all company databases.
        Registros = 0
        For Each LinhaEmpresa As DataRow In Lista.Rows
            ' Each row of the company table is turned into a Model.Empresa, and that object yields
            ' the connection string for that company's own database.
            Conexao = New OleDb.OleDbConnection(BLL.Empresa.ConexaoDoBanco(BLL.Registro.Preencher(Of Model.Empresa)(LinhaEmpresa)))
            cmd = New OleDb.OleDbCommand(ComandoSql, Conexao)
            ' The parameter name "@valor" has no effect, because OleDb binds by position. Valores
            ' must follow the order of the placeholders in ComandoSql.
            For Each v In Valores : cmd.Parameters.AddWithValue("@valor", v) : Next
            Try
                cmd.Connection.Open()
                ' When one company fails, the message names its code, the loop moves on to the
                ' next one, and nothing is added to Registros for the failed company.
                Registros += cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Erro Durante Atualização da Empresa " & LinhaEmpresa("Código").ToString & ": " & Err.Description, MsgBoxStyle.Critical)
            Finally
                If Conexao.State = ConnectionState.Open Then Conexao.Close()
            End Try
        Next
        ' Conexao is pointed back at the form's own database. Otherwise later code that reuses the
        ' shared field would still target the last company in the loop.
        Conexao = New OleDb.OleDbConnection(ConnectionString)
    End Sub

End Class

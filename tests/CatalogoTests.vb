Imports System.Reflection
Imports Produtos

Public Class CatalogoTests
    ''' <summary>Raises an event of a control as its On... method does (toolbar buttons, keys, clicks).</summary>
    Private Shared Sub Levantar(c As Object, metodo As String, e As EventArgs)
        ' Looks up a non-public instance method by name and calls it with the one event-args
        ' argument, so the control runs its own handlers as a user action would. An unknown name
        ' makes GetMethod return Nothing, so the call fails; an overloaded name makes GetMethod
        ' throw AmbiguousMatchException.
        c.GetType.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Private Shared Sub Clicar(f As CatalogoProdutos, b As ToolBarButton)
        ' A toolbar button has no click method of its own, so the click is raised on the form's
        ' ToolBar1 with the button carried in ToolBarButtonClickEventArgs, as a real toolbar click
        ' does.
        Levantar(f.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(b))
    End Sub

    Private Shared Sub Tecla(c As Control, k As Keys)
        ' The KeyEventArgs holds only the key. It is raised on the form for shortcuts such as F2,
        ' F3 and F10, and on a text box for Enter.
        Levantar(c, "OnKeyDown", New KeyEventArgs(k))
    End Sub

    ''' <summary>Company 1 (windows of earlier tests gone) with three products; 00002 has a purchase, an entry and an adjustment.</summary>
    Private Shared Function Loja(Optional sql As Boolean = False) As String
        ' Disposes catalog windows left open by earlier tests. ToList takes a copy first because
        ' disposing a window changes Application.OpenForms while it is being enumerated.
        For Each x In Application.OpenForms.OfType(Of CatalogoProdutos).ToList : x.Dispose() : Next
        ' The sql flag is passed through, so each Theory runs once for each kind of database. The
        ' returned path is what Ler takes to seed the tables.
        Dim banco = NovaLoja(sql)
        Ler(banco, "insert into linha values (1, 'Escolar')")
        Ler(banco, "insert into unidade values (1, 'UN')")
        Ler(banco, "insert into fornecedores values (7, 'Papelaria Sul')")
        ' Only product 00002 has history: previous stock 10, entries 2, exits 5, linha 1. The
        ' navigation test reads these values back.
        Ler(banco, "insert into produtos (estoque_codigo, estoque_descrição, estoque_avista, estoque_custoMédio, Estoque_Anterior, Entradas, Saídas, estoque_linha, estoque_unidade, tributo, tributoST, NCM) values " &
            "('00001', 'Caneta', 1, 1, 0, 0, 0, 0, 'UN', 1, 1, '96081000'), ('00002', 'Lápis', 2.5, 2, 10, 2, 5, 1, 'UN', 13.45, 20.1, '96091000'), ('00003', 'Borracha', 1, 1, 0, 0, 0, 0, 'UN', 1, 1, '40169200')")
        Ler(banco, "insert into compras values (1, '2024-05-02', 7, 'Ana', '')")
        Ler(banco, "insert into compras2 values (1, '00002', '2024-05-10', 10, 4, 'UN', 2, 0, 0)")
        Ler(banco, "insert into Itens_in values ('2024-05-12', 7, '123', '00002', 4, 2, 8, 18, 1.44, 0, 0, 0, 0, '000', '1102', 'A')")
        Ler(banco, "insert into ajuste values (1, '00002', '2024-05-13', 12, -1, 'quebra')")
        Return banco
    End Function

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub NavegaPelaBarraMostraProdutoEAbas(sql As Boolean)
        Dim banco = Loja(sql)
        ' Adds two orders for 00002, 3 units open and 1 reserved, and the INI flags below make the
        ' form total both kinds.
        Ler(banco, "insert into pedidos values (1, '2024-05-14', '00002', 3, 'Aberto'), (2, '2024-05-14', '00002', 1, 'Reserva')")
        EscreveIni("Produtos", "CalculaMargem", "S")
        EscreveIni("Produtos", "totalizarpedidosemaberto", "S")
        EscreveIni("Produtos", "totalizarpedidosemReserva", "S") ' and not those of purchase orders
        Dim f = InicioTests.AbrirCatalogo()
        Using c As New Caixas
            ' The last record is Borracha, and Anterior from it lands on 00002, so navigation
            ' follows code order.
            Clicar(f, f.UltimoRegistro)
            Assert.Equal("Borracha", f.txtDescricao.Text)
            Clicar(f, f.RegistroAnterior)
            Assert.Equal("00002", f.txtCodigo.Text)
            ' Expected values are in comma-decimal form. Saldo 7 matches 10 + 2 − 5, available 3
            ' matches 7 − 3 open − 1 reserved, and margin 25,00 matches (2,50 − 2) / 2 as a
            ' percentage.
            Assert.Equal({"Lápis", "2,50", "7", "3", "3", "Escolar", "25,00", "13,45"}, {f.txtDescricao.Text, f.txtAVista.Text, f.txtSaldoAtual.Text, f.txtPedidos.Text, f.txtDisponível.Text, f.txtLinha.Text, f.txtMargemAVista.Text, f.Tributo.Text})
            ' Each grid has one row: the single purchase item, Itens_in entry and ajuste row
            ' seeded for 00002.
            Assert.Equal({1, 1, 1}, {f.DataGridViewCompras.Rows.Count, f.DataGridViewEntradas.Rows.Count, f.DataGridViewAjuste.Rows.Count})
            Clicar(f, f.PrimeiroRegistro1)
            Assert.Equal("Caneta", f.txtDescricao.Text)
            ' Anterior on the first record must leave it in place, so the following Próximo
            ' reaches 00002.
            Clicar(f, f.RegistroAnterior)
            Clicar(f, f.ProximoRegistro)
            Assert.Equal("00002", f.txtCodigo.Text)
            ' With the table emptied, jumping to the first record must not raise any message; this
            ' is checked by Textos staying empty for the whole block.
            Ler(banco, "delete from produtos")
            Clicar(f, f.PrimeiroRegistro1)
            Assert.Empty(c.Textos)
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ListasNaoGuardamOValorDoProdutoAnterior()
        Dim banco = Loja()
        Ler(banco, "insert into [centro de custo] values (1, 'Vendas')")
        Ler(banco, "insert into icms values (1, '18%')")
        ' Product 00001 gets a centro de custo and an ICMS value that both exist in their lookup
        ' tables.
        Ler(banco, "update produtos set CentroCusto = 'Vendas', cfop = '18%' where estoque_codigo = '00001'")
        ' Product 00003 gets the unit CX, which is absent from unidade, so the form has nothing
        ' valid to select for it.
        Ler(banco, "update produtos set estoque_unidade = 'CX' where estoque_codigo = '00003'")
        Dim f = InicioTests.AbrirCatalogo()
        Using New Caixas
            f.LocalizaProduto("00001", "")
            Assert.Equal({"UN", "18%", "Vendas"}, {f.txtUnidade.Text, f.txtECF.Text, f.ComboCCusto.Text})
            ' Switching to 00003 must clear all three lists instead of keeping the selections of
            ' 00001.
            f.LocalizaProduto("00003", "")
            Assert.Equal({"", "", ""}, {f.txtUnidade.Text, f.txtECF.Text, f.ComboCCusto.Text})
            Clicar(f, f.Salvar)
            ' ifnull turns NULL into '', so the check passes whether the saved value is NULL or
            ' empty, but fails if the 'Vendas' of 00001 was written to 00003.
            Assert.Equal("", Ler(banco, "select ifnull(CentroCusto, '') from produtos where estoque_codigo = '00003'").Rows(0)(0))
            f.LocalizaProduto("00001", "")
            ' F2 clears the form, including ComboTipoValidade, which the check after the Using
            ' block also covers.
            Tecla(f, Keys.F2)
        End Using
        Assert.Equal({"", "", "", ""}, {f.txtUnidade.Text, f.txtECF.Text, f.ComboCCusto.Text, f.ComboTipoValidade.Text})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub AchaPeloCodigoDigitadoEPelasDuasPesquisas()
        Loja()
        Dim f = InicioTests.AbrirCatalogo()
        Using c As New Caixas
            f.txtCodigo.Text = "2"
            ' The code typed as "2" must be found as 00002, the five-digit code of the seeded
            ' product.
            Tecla(f.txtCodigo, Keys.Enter)
            Assert.Equal({"00002", "Lápis"}, {f.txtCodigo.Text, f.txtDescricao.Text})
            Tecla(f, Keys.F2)
            Assert.Equal({"", ""}, {f.txtCodigo.Text, f.txtDescricao.Text})
            f.txtCodigo.Text = "9"
            ' No product has code 9, and this gives the only message expected before the searches.
            Tecla(f.txtCodigo, Keys.Enter)
            Assert.Equal({"Produto não Localizado."}, c.Textos)
            ' Tries both search buttons in turn. The window is found as procuraprodutos in both
            ' passes, so the procuraprodutos2 opened by ToolBarButton1 has a type derived from it.
            For Each b In {f.Pesquisar, f.ToolBarButton1}
                Clicar(f, b)
                ' Single also fails if the window from the previous pass is still open.
                Dim p = Application.OpenForms.OfType(Of procuraprodutos).Single
                Assert.Equal(b Is f.ToolBarButton1, TypeOf p Is procuraprodutos2)
                p.txtPesquisa.Text = "Borr"
                ' Escolher is called directly on the text "Borr", and the chosen product must land
                ' in the catalog as 00003.
                p.Escolher()
                Assert.Equal("00003", f.txtCodigo.Text)
                ' ToolBarButton15 clears code and description, ready for the next pass.
                Clicar(f, f.ToolBarButton15)
                Assert.Equal({"", ""}, {f.txtCodigo.Text, f.txtDescricao.Text})
            Next
        End Using
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub NovoESalvarIncluiEAlteraEGravaLog(sql As Boolean)
        Dim banco = Loja(sql)
        ' This IBPT row for NCM 96082000 supplies the rates 13,45 and 20,1 that the new product
        ' must carry.
        Ler(App_Path() & "sqlserver/ImpostoIBPT.db", "insert into ibpt (codigo, ex, tipo, descricao, nacionalfederal, importadosfederal) values ('96082000', '', '0', 'Marcadores', 13.45, 20.1)")
        ' Deleted so that the log checks below see only the lines written by this run.
        File.Delete(App_Path() & "LOGProdutos.dat")
        Dim f = InicioTests.AbrirCatalogo()
        Using c As New Caixas
            Clicar(f, f.Novo)
            f.txtNCM.Text = "99999999"
            ' An NCM absent from the IBPT table makes ValidaNcm show the first expected message.
            Levantar(f.ValidaNcm, "OnClick", EventArgs.Empty)
            ' The NCM is typed with dots but must be stored as the eight digits 96082000.
            f.txtDescricao.Text = "Marcador" : f.txtReferencia.Text = "MK-1" : f.txtAVista.Text = "4,90" : f.txtNCM.Text = "9608.20.00"
            f.txtOrigem.Text = "0 - Nacional" : f.txtSit2.Text = "00 - Tributada Integralmente" : f.txtLinha.Text = "Escolar"
            Levantar(f.ValidaNcm, "OnClick", EventArgs.Empty)
            Clicar(f, f.Salvar)
            ' The new code 00004 comes after the highest seeded code, 00003, and unidade UN is
            ' filled in without being typed.
            Assert.Equal({"00004", "4,90", "13,45", "20,10", "Escolar", "UN"}, {f.txtCodigo.Text, f.txtAVista.Text, f.Tributo.Text, f.TributoST.Text, f.txtLinha.Text, f.txtUnidade.Text})
            f.txtAVista.Text = "5,10"
            ' A blank atacado price must not block the second save.
            f.txtAtacado.Text = " "
            f.txtCodigo.Text = "4" ' the same product, typed without its zeros
            ' F10 saves again. The Single below and the log's update line show that it changed
            ' 00004 rather than inserting a second row.
            Tecla(f, Keys.F10)
            Assert.Equal({"NCM 99999999 não encontrado na tabela IBPT.", "Operação concluída.", "Operação concluída."}, c.Textos)
        End Using
        Dim p = Ler(banco, "select * from produtos where estoque_codigo = '00004'").Rows.Cast(Of DataRow).Single
        ' The stored SitTributária 000 matches origem 0 followed by situação 00, linha Escolar is
        ' stored as its id 1, and the price 5,10 is stored as 5,1.
        Assert.Equal("Marcador|MK-1|5,1|96082000|000|1|13,45|20,1", String.Join("|", {p("estoque_descrição"), p("estoque_referência"), p("estoque_avista"), p("NCM"), p("SitTributária"), p("estoque_linha"), p("tributo"), p("tributoST")}))
        Dim log = File.ReadAllText(App_Path() & "LOGProdutos.dat")
        Assert.Contains("Salvando Produto. 00004 - insert into produtos", log)
        Assert.Contains("Salvando Produto. 00004 - update produtos", log)
        f.Dispose()
    End Sub

    <Theory>
    <InlineData("txtDescricao", "", "Favor Informar Descrição do Produto.")>
    <InlineData("txt_IBS_cClassTrib", "12345", "Atenção! verificar IBS_cClassTrib, deve conter 6 digitos.")>
    <InlineData("combo_IBS_CST", "12", "Atenção! verificar IBS_CST, deve conter 3 digitos.")>
    <InlineData("txtCodigo", "123456", "Tamanho máximo do código do produto são 5 dígitos e apenas números.")>
    <InlineData("txtReferencia", "00002", "Referência inválida, já existe código de produto com esta referência: 00002 Lápis")>
    <InlineData("Tributo", "", "Atenção! validar NCM para cálculo do Imposto IBPT.")>
    <InlineData("txtCest", "12345", "Atenção! verificar código CEST, deve conter 7 digitos.")>
    <InlineData("txtNCM", "9608.20", "Verificar NCM, tamanho de 8 números.")>
    <InlineData("txtCest", "12.345.6", "Verificar CEST, tamanho de 7 números, operação cancelada.")>
    Public Sub SalvarParaEmCadaCheckQueBloqueia(campo As String, valor As String, mensagem As String)
        Dim banco = Loja()
        ' With ReformaTributaria on, the IBS fields are checked on save as well.
        EscreveIni("Produtos", "ReformaTributaria", "S")
        Dim f = InicioTests.AbrirCatalogo()
        Using c As New Caixas
            Clicar(f, f.Novo)
            ' This product passes every check, so only the field that the case changes can stop
            ' the save.
            f.txtDescricao.Text = "Marcador" : f.txtNCM.Text = "96082000" : f.Tributo.Text = "13,45" : f.TributoST.Text = "20,10"
            ' Find searches nested containers too, and Single requires exactly one control with
            ' that name.
            f.Controls.Find(campo, True).Single.Text = valor
            Clicar(f, f.Salvar)
            Assert.Equal(mensagem, c.Textos.Last)
        End Using
        ' The table still holds the three seeded products, so each check stopped the insert.
        Assert.Equal(3L, Ler(banco, "select count(*) from produtos").Rows(0)(0))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ExcluirPedeConfirmacaoEGravaLog()
        Dim banco = Loja()
        Dim f = InicioTests.AbrirCatalogo()
        ' Caixas starts by answering No, so the first confirmation is refused.
        Using c As New Caixas(DialogResult.No)
            f.txtCodigo.Text = "2"
            Tecla(f.txtCodigo, Keys.Enter)
            Clicar(f, f.Excluir1)
            ' After the refusal the product stays loaded.
            Assert.Equal("Lápis", f.txtDescricao.Text)
            c.Resposta = DialogResult.Yes
            ' F3 asks the same question again, and this time the Yes answer lets the deletion go
            ' through.
            Tecla(f, Keys.F3)
            Assert.Equal({"Confirma Exclusão do Produto 00002 - Lápis ?", "Confirma Exclusão do Produto 00002 - Lápis ?", "Produto Excluído."}, c.Textos)
        End Using
        ' After the deletion the form is cleared and txtCodigo is enabled again for a new code.
        Assert.Equal({"", True}, {f.txtDescricao.Text, f.txtCodigo.Enabled})
        Assert.Equal(0, Ler(banco, "select * from produtos where estoque_codigo = '00002'").Rows.Count)
        Assert.Contains("Excluindo Produto. 00002", File.ReadAllText(App_Path() & "LOGProdutos.dat"))
        f.Dispose()
    End Sub

    <Theory>
    <InlineData(1, 0)>
    <InlineData(0, 1)>
    Public Sub UsuarioSalvaEExcluiSoComAPermissaoDaFuncao13(altera As Integer, exclui As Integer)
        Dim banco = Loja()
        Ler(banco, "insert into usuario values (5, 'JOAO BATISTA DOS SANTOS', '')") ' over the log's 20 columns
        ' The altera and exclui values are bound in order to the two ? markers of the permission
        ' row for function 13.
        Ler(banco, "insert into permissao values (5, 13, ?, ?, 1)", altera, exclui)
        ' SaveSetting stores the user code in the VB program-settings area of the registry, and
        ' the form title below shows that user.
        SaveSetting("Garmevio", "Usuário", "CódigoDoUsuário", "5")
        Dim f = InicioTests.AbrirCatalogo()
        Using c As New Caixas
            f.txtCodigo.Text = "2"
            Tecla(f.txtCodigo, Keys.Enter)
            f.txtDescricao.Text = "Lápis HB"
            ' Each run tries both a save and a delete. Each one must be refused, with its own
            ' message, only when its permission is 0.
            Tecla(f, Keys.F10)
            Tecla(f, Keys.F3)
            Assert.Equal(altera = 0, c.Textos.Contains("Usuário Não tem Permissão Para Alterar."))
            Assert.Equal(exclui = 0, c.Textos.Contains("Usuário Não tem Permissão Para Excluir."))
            ' No message may start with "Erro", so the long user name must not break the log
            ' write.
            Assert.DoesNotContain(c.Textos, Function(t) t.StartsWith("Erro"))
        End Using
        Assert.Contains("Usuário: 5-JOAO BATISTA DOS SANTOS", f.Text)
        ' With exclui 1 the row is gone and the join is empty; with only altera 1 the new
        ' description was saved.
        Assert.Equal(If(exclui = 1, "", If(altera = 1, "Lápis HB", "Lápis")), String.Join("", Ler(banco, "select estoque_descrição from produtos where estoque_codigo = '00002'").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        f.Dispose()
    End Sub
End Class

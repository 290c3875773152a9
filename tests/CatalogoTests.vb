Imports System.Reflection
Imports Produtos

Public Class CatalogoTests
    Private Shared Sub Clicar(f As CatalogoProdutos, b As ToolBarButton)
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ToolBar1, {New ToolBarButtonClickEventArgs(b)})
    End Sub

    Private Shared Sub Tecla(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ''' <summary>Company 1 with three products; 00002 has a purchase, an entry and an adjustment.</summary>
    Private Shared Function Loja(Optional sql As Boolean = False) As String
        Dim banco = NovaLoja(sql)
        Ler(banco, "insert into linha values (1, 'Escolar')")
        Ler(banco, "insert into unidade values (1, 'UN')")
        Ler(banco, "insert into fornecedores values (7, 'Papelaria Sul')")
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
        Ler(Loja(sql), "insert into pedidos values (1, '2024-05-14', '00002', 3, 'Aberto')")
        EscreveIni("Produtos", "CalculaMargem", "S")
        EscreveIni("Produtos", "totalizarpedidosemaberto", "S")
        Dim f = InicioTests.AbrirCatalogo()
        Using c As New Caixas
            Clicar(f, f.UltimoRegistro)
            Assert.Equal("Borracha", f.txtDescricao.Text)
            Clicar(f, f.RegistroAnterior)
            Assert.Equal("00002", f.txtCodigo.Text)
            Assert.Equal({"Lápis", "2,50", "7", "3", "4", "Escolar", "25,00", "13,45"}, {f.txtDescricao.Text, f.txtAVista.Text, f.txtSaldoAtual.Text, f.txtPedidos.Text, f.txtDisponível.Text, f.txtLinha.Text, f.txtMargemAVista.Text, f.Tributo.Text})
            Assert.Equal({1, 1, 1}, {f.DataGridViewCompras.Rows.Count, f.DataGridViewEntradas.Rows.Count, f.DataGridViewAjuste.Rows.Count})
            Clicar(f, f.PrimeiroRegistro1)
            Assert.Equal("Caneta", f.txtDescricao.Text)
            Clicar(f, f.RegistroAnterior)
            Clicar(f, f.ProximoRegistro)
            Assert.Equal("00002", f.txtCodigo.Text)
            Assert.Empty(c.Textos)
        End Using
        f.Hide()
    End Sub
End Class

Imports System.Reflection
Imports Produtos

Public Class CatalogoJanelasTests
    ''' <summary>The main window as the program opens it: the default instance (FrmEtiquetas reads it), Load answered.</summary>
    Private Shared Function Catalogo(Optional respostas As DialogResult() = Nothing) As CatalogoProdutos
        TipoBcoDados = "" ' the module's global, set once per run by the program
        ' Setting the My.Forms default instance to Nothing disposes it, so the next read creates a
        ' new window.
        Produtos.My.MyProject.Forms.CatalogoProdutos = Nothing
        Dim f = Produtos.My.MyProject.Forms.CatalogoProdutos
        Using c As New Caixas
            ' Queued answers go, in order, to the message boxes that Load brings up, and then Yes
            ' applies.
            For Each r In If(respostas, {}) : c.Respostas.Enqueue(r) : Next
            ' The Caixas is disposed after Show returns, so it answers only the messages that come
            ' up while the window loads.
            f.Show()
        End Using
        Return f
    End Function

    ''' <summary>Raises an event of a control through its On… method, as the control does.</summary>
    Private Shared Sub Levantar(c As Object, metodo As String, e As EventArgs)
        Try
            ' The protected On… method is found by its argument type and invoked directly.
            c.GetType.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType}, Nothing).Invoke(c, {e})
        Catch ex As TargetInvocationException
            ' Rethrows the inner exception so that a failure shows the handler's own exception and
            ' not the reflection wrapper.
            Throw ex.InnerException
        End Try
    End Sub

    Private Shared Sub Barra(f As CatalogoProdutos, b As ToolBarButton)
        ' A ToolBarButton has no PerformClick, so the toolbar's click event is raised with that
        ' button.
        Levantar(f.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(b))
    End Sub

    ''' <summary>Runs acao and returns the first window of type T it opened; a modal one is closed.</summary>
    Private Shared Function Aberta(Of T As Form)(acao As Action) As T
        Dim janela As T = Nothing
        Using r As New Timer With {.Interval = 50}
            AddHandler r.Tick, Sub()
                                   ' Keeps the first window found; a modal one is cancelled so
                                   ' that acao can return.
                                   If janela Is Nothing Then janela = Application.OpenForms.OfType(Of T).FirstOrDefault
                                   If janela IsNot Nothing AndAlso janela.Modal Then janela.DialogResult = DialogResult.Cancel
                               End Sub
            r.Start()
            acao()
        End Using
        ' A window that is not modal is left open and, if no tick caught it, is looked up after
        ' acao returns.
        Return If(janela, Application.OpenForms.OfType(Of T).FirstOrDefault)
    End Function

    Private Shared Function Csvs() As String()
        Return Directory.GetFiles(App_Path(), "EstoqueMinimo-*.csv")
    End Function

    <Fact>
    Public Sub EstoqueMinimoPelaBarraListaOsAbaixoDoMinimo()
        For Each sql In {False, True}
            Dim banco = NovaLoja(sql)
            ' 00001 holds 10 + 0 − 8 = 2 against a minimum of 5 and is the only one listed; 00002
            ' holds 6, 00003 is inactive and 00004 has a minimum of 0.
            Ler(banco, "insert into produtos (estoque_codigo, estoque_descrição, Estoque_Anterior, Entradas, Saídas, estoque_minimo, estoque_ativo) values " &
                "('00001', 'Caneta', 10, 0, 8, 5, 1), ('00002', 'Lápis', 6, 0, 0, 5, 1), ('00003', 'Borracha', 0, 0, 0, 3, 0), ('00004', 'Cola', 0, 0, 0, 0, 1)")
            ' Old CSVs are removed so that Single finds the one from this run.
            For Each a In Csvs() : File.Delete(a) : Next
            Dim f = Catalogo()
            Preparar()
            Using c As New Caixas(DialogResult.Yes)
                Barra(f, f.EstoqueMinimo)
                Dim linhas = File.ReadAllLines(Csvs().Single)
                Assert.Equal(linhas, File.ReadAllLines(Entregues().Single)) ' the CSV, handed to the desktop
                ' Each row is code;description;minimum;stock.
                Assert.Equal({"00001;Caneta;5;2"}, linhas.Skip(1))
                Assert.StartsWith("Codigo;Produtos com estoque minimo: ", linhas(0))
                Assert.Equal("S", Fu_le_Meuini("Produtos", "ListarEstoqueMinimo", 3))
                ' With no sales, 00001 holds 10, so the second listing finds nothing and writes no
                ' CSV.
                Ler(banco, "update produtos set Saídas = 0")
                File.Delete(Csvs().Single)
                Barra(f, f.EstoqueMinimo)
                Assert.Empty(Csvs())
                Assert.Equal({"Deseja visualizar o estoque mínimo na abertura da tela?", "Operação concluída.", "Operação concluída.", "Registro não encontrado."}, c.Textos)
            End Using
            f.Hide()
        Next
    End Sub

    <Fact>
    Public Sub InicioPerguntaAoMasterEGravaQueNaoQuerMais()
        Dim banco = NovaLoja()
        EscreveIni("Produtos", "ListarEstoqueMinimo", "S")
        Ler(banco, "insert into produtos (estoque_codigo, estoque_descrição, Estoque_Anterior, Entradas, Saídas, estoque_minimo, estoque_ativo) values ('00001', 'Caneta', 1, 0, 0, 5, 1)")
        ' User 5 is MASTER with a permission row, and the registry makes that user current, so
        ' opening the window asks the master about the listing.
        Ler(banco, "insert into usuario values (5, 'MASTER', 'x')")
        Ler(banco, "insert into permissao values (5, 13, 1, 1, 1)")
        SaveSetting("Garmevio", "Usuário", "CódigoDoUsuário", "5")
        ' Cancel answers the first message and Yes the second, which leaves ListarEstoqueMinimo at
        ' N.
        Dim f = Catalogo({DialogResult.Cancel, DialogResult.Yes})
        ' The current user is set back so that later openings do not run as MASTER.
        SaveSetting("Garmevio", "Usuário", "CódigoDoUsuário", "999")
        Assert.Equal("N", Fu_le_Meuini("Produtos", "ListarEstoqueMinimo", 3))
        f.Hide()
    End Sub

    Private Shared Function ComProduto() As CatalogoProdutos
        Dim banco = NovaLoja()
        ' Table price 2.5 shows up as "2,50" in the label window.
        Ler(banco, "insert into produtos (estoque_codigo, estoque_descrição, estoque_CodBarras, estoque_tabela, estoque_avista, estoque_custoMédio, SitTributária, NCM, tributo, tributoST, estoque_unidade) values ('00001', 'Caneta', '7891234567895', 2.5, 3, 2, '000', '96081000', 4.2, 6.2, 'UN')")
        Dim f = Catalogo()
        Using New Caixas
            f.LocalizaProduto("00001", "")
        End Using
        Return f
    End Function

    <Fact>
    Public Sub CopiarFazDoProdutoDaTelaUmNovoQueSalvarInclui()
        Dim f = ComProduto()
        Using New Caixas
            f.Copiar.PerformClick()
            Barra(f, f.Salvar)
        End Using
        ' The copy is saved under the next code, 00002, with the same description and barcode.
        Assert.Equal("00002", f.txtCodigo.Text)
        Dim t = Ler(App_Path() & "loja.mdb", "select estoque_codigo, estoque_descrição, estoque_CodBarras from produtos order by estoque_codigo")
        Assert.Equal({"00001;Caneta;7891234567895", "00002;Caneta;7891234567895"}, t.Rows.Cast(Of DataRow).Select(Function(r) String.Join(";", r.ItemArray)))
        f.Hide()
    End Sub

    ''' <summary>The picture box's image once it has loaded ImageLocation, which it does in the background.</summary>
    Private Shared Function Figura(f As CatalogoProdutos) As Drawing.Image
        Dim fim = Now.AddSeconds(5)
        ' The picture box shows InitialImage while loading; DoEvents lets the background load
        ' finish, for at most 5 s.
        Do While f.PictureBox1.Image Is f.PictureBox1.InitialImage AndAlso Now < fim : Application.DoEvents() : Loop
        Return f.PictureBox1.Image
    End Function

    <Fact>
    Public Sub LocalizarImagemMostraAFiguraEscolhidaEmFiguras()
        Dim f = ComProduto()
        Dim figuras = Directory.CreateDirectory(App_Path() & "figuras").FullName
        For Each b In {f.LocalizarFigura, f.Button8, f.Button9}
            ' A 4×4 PNG named after the button, chosen through the dialog; txtFigura keeps just
            ' the file name.
            Call New Drawing.Bitmap(4, 4).Save(Path.Combine(figuras, b.Name & ".png"))
            f.TabControl1.SelectedTab = f.Cadastro
            Using New Caixas With {.Arquivo = b.Name & ".png"} ' chosen in the folder the dialog opens
                b.PerformClick()
            End Using
            Assert.Equal(b.Name & ".png", f.txtFigura.Text)
            Assert.Equal(4, Figura(f).Width)
        Next
        f.Hide()
    End Sub

    <Fact>
    Public Sub EtiquetaImpressaDepoisDeVisualizar()
        Dim f = ComProduto()
        Dim pasta = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF") ' where the PDF printer (cups-pdf) leaves a job
        Dim Pdfs = Function() If(Directory.Exists(pasta), Directory.GetFiles(pasta, "*.pdf"), {})
        Dim antes = Pdfs()
        Dim et = Aberta(Of FrmEtiquetas)(Sub() Barra(f, f.Etiquetas))
        Dim desenhada = False, limite = Now.AddSeconds(10)
        ' EndPrint marks that the preview has drawn the label, and the timer then closes the
        ' preview, or after 10 s in any case.
        AddHandler et.PrintDocument1.EndPrint, Sub() desenhada = True
        Using r As New Timer With {.Interval = 50}, c As New Caixas ' the preview is closed once it has drawn the label
            AddHandler r.Tick, Sub() If desenhada OrElse Now > limite Then et.PrintPreviewDialog1.Close()
            r.Start()
            et.btnPreview.PerformClick()
            et.btnImprimir.PerformClick()
        End Using
        Dim fim = Now.AddSeconds(30)
        ' Waits up to 30 s for the printer to leave a new PDF; the single new file must not be
        ' empty.
        Do While Now < fim AndAlso Pdfs().Length = antes.Length : Threading.Thread.Sleep(200) : Loop
        Assert.True(New FileInfo(Pdfs().Except(antes).Single).Length > 0)
        et.Close()
        f.Hide()
    End Sub

    <Fact>
    Public Sub JanelasAbremComOProdutoDaTela()
        Dim f = ComProduto()
        Using New Caixas
            Dim et = Aberta(Of FrmEtiquetas)(Sub() Barra(f, f.Etiquetas))
            ' Private fields read by reflection; the price is the table price 2.5 with two
            ' decimals.
            Assert.Equal({"Caneta", "00001", "2,50", "7891234567895"}, {"descricao", "codigo", "preco", "CodBarras"}.Select(Function(n) CStr(GetType(FrmEtiquetas).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(et))))
            et.Close()
            Dim tr = Aberta(Of FrmTransferirEstoque)(Sub() Barra(f, f.Transferencia))
            Assert.Equal({"00001", "Caneta"}, {tr.txtcodpro.Text, tr.txtdescrição.Text})
            Dim sv = Aberta(Of FrmServiços)(Sub() Barra(f, f.Serviços))
            Assert.Equal({"00001", "Caneta"}, {sv.TxtCodpro.Text, sv.TxtProduto.Text})
            sv.Close()
            Assert.NotNull(Aberta(Of frmsenha)(Sub() Barra(f, f.Configurações)))
            ' The Impostos tab is selected before Button1..Button4 are clicked.
            f.TabControl1.SelectedTab = f.Impostos
            Assert.NotNull(Aberta(Of linhas)(AddressOf f.Button1.PerformClick))
            Assert.NotNull(Aberta(Of setores)(AddressOf f.Button2.PerformClick))
            Assert.NotNull(Aberta(Of marca)(AddressOf f.Button3.PerformClick))
            Assert.NotNull(Aberta(Of locais)(AddressOf f.Button4.PerformClick))
            Aberta(Of AlteracaoProdutos)(AddressOf f.btAtualizacoes.PerformClick).Close()
        End Using
        f.Hide()
    End Sub

    <Fact>
    Public Sub EnterAndaMargensSeguemPreçosETotaisDosPedidos()
        Dim f = ComProduto()
        EscreveIni("produtos", "CalculaMargem", "S")
        f.txtAVista.Text = "4"
        ' Margin is (price − cost) / cost: (4 − 2) / 2 = 100 %; with cost 1, (4 − 1) / 1 = 300 %
        ' and the table price (2,5 − 1) / 1 = 150 %.
        Assert.Equal("100,00", f.txtMargemAVista.Text)
        f.txtCustoMedio.Text = "1"
        Assert.Equal({"300,00", "150,00"}, {f.txtMargemAVista.Text, f.txtMargemTabela.Text})
        EscreveIni("produtos", "CalculaMargem", "N")
        f.txtAVista.Text = "8"
        ' With CalculaMargem at N the margin stays at 300 and does not become 700 for price 8.
        Assert.Equal("300,00", f.txtMargemAVista.Text)
        f.txtReferencia.Select()
        Assert.Same(f.txtReferencia, f.ActiveControl)
        ' Enter in a field moves the focus to another control.
        Levantar(f.txtReferencia, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.NotSame(f.txtReferencia, f.ActiveControl)
        Ler(App_Path() & "loja.mdb", "insert into pedidos (codpro, qte, situação) values ('00001', 3, 'Aberto'), ('00001', 2, 'Galpão')")
        Levantar(f.Button5, "OnClick", EventArgs.Empty)
        Levantar(f.Button6, "OnClick", EventArgs.Empty)
        ' Button5 and Button6 fill the order totals: 3 for the "Aberto" order and 2 for the
        ' "Galpão" one.
        Assert.Equal({"3", "2"}, {f.txtPedidos.Text, f.txtGalpão.Text})
        f.Hide()
    End Sub
End Class

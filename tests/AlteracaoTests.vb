Imports Produtos

Public Class AlteracaoTests
    ''' <summary>
    ''' Path of the store database made by the latest Filtrada; Coluna and the tests' queries read
    ''' it, so it only means anything after Filtrada has run.
    ''' </summary>
    Private Shared Banco As String

    ''' <summary>Company 1 with five products, the main window open, then Atualizações filtered on codes de..até.</summary>
    Private Shared Function Filtrada(Optional sql As Boolean = False, Optional de As String = "00002", Optional ate As String = "00004") As AlteracaoProdutos
        ' Clears the module-wide database-type global before a new store is made, because the
        ' tests share the program's globals and run one at a time.
        TipoBcoDados = ""
        Banco = NovaLoja(sql)
        ' Five products set up for the later tests: 00003 has the bad barcode '123' and 00004 a
        ' valid EAN, the last-sale dates straddle the cut-off used for deletion, and stock is 5 +
        ' 5 so that zeroing can be seen.
        Ler(Banco, "insert into produtos (estoque_codigo, estoque_referência, estoque_descrição, estoque_codbarras, estoque_custoMédio, estoque_avista, estoque_linha, estoque_ativo, estoque_ultvenda, Estoque_Anterior, Entradas) values " &
            "('00001','R1','CANETA AZUL','',4,6,1,1,'2019-01-01',5,5), ('00002','R2','CANETA PRETA','',4,8,2,1,'2025-06-01',5,5), ('00003','R3','LAPIS','123',1,2,2,1,'2019-05-01',5,5), " &
            "('00004','R4','CANETA VERDE','7891234567895',2,9,1,1,'2018-01-01',5,5), ('00005','R5','CADERNO','',10,15,1,1,'2025-01-01',5,5)")
        Ler(Banco, "insert into linha values (1, 'Geral'), (2, 'Escolar')")
        ' The MASTER password that ComSenha types into the master password window in the
        ' zero-stock and delete tests.
        Ler(Banco, "insert into usuario (usuario, senha) values ('MASTER', 'segredo')")
        InicioTests.AbrirCatalogo().Hide()
        Dim f As New AlteracaoProdutos
        f.Show()
        f.txtCodigo1.Text = de
        f.txtCodigo2.Text = ate
        ' Button1 applies the filter, so the form comes back already listing the codes de..até
        ' (00002 to 00004 by default).
        f.Button1.PerformClick()
        Return f
    End Function

    Private Shared Function Coluna(sql As String) As String()
        ' First column of each row as text; a null field gives "" because DBNull converts to an
        ' empty string.
        Return Ler(Banco, sql).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray
    End Function

    <Fact>
    Public Sub FiltroMostraAsLinhasNosDoisDialetos()
        ' Each scenario runs twice on a fresh store, once for each value NovaLoja takes.
        For Each sql In {False, True}
            Dim f = Filtrada(sql)
            ' Three rows, for codes 00002, 00003 and 00004.
            Assert.Equal("3 Registros Filtrados.", f.Label1.Text)
            Assert.True(f.btProcessar.Enabled)
            Using c As New Caixas
                ' Within 00002..00004, "caneta" matches CANETA PRETA and CANETA VERDE, and
                ' excluding "verde" leaves only 00002, so the match ignores case.
                f.TxtFiltroDescrição.Text = "caneta"
                f.TxtFiltroNãoDescrição.Text = "verde"
                f.Button1.PerformClick()
                Assert.Equal({"00002"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
                ' Button2 clears the filter: the grid loses its data source and, as checked
                ' further down, the line field is emptied.
                f.Button2.PerformClick()
                Assert.Null(f.DataGridView1.DataSource)
                f.txtCodigo1.Text = "00001"
                f.txtCodigo2.Text = "00005"
                f.txtLinha.Text = "Escolar"
                ' Line Escolar (code 2) over 00001..00005 gives 00002 (cash price 8) and 00003
                ' (price 2); price > 2,5, typed with the Brazilian decimal comma, keeps only
                ' 00002.
                f.ComboCampos.Text = "Preço a Vista"
                f.ComboSinal.Text = ">"
                f.TxtCampo.Text = "2,5"
                f.Button1.PerformClick()
                Assert.Equal("1 Registros Filtrados.", f.Label1.Text)
                f.Button2.PerformClick()
                Assert.Equal("", f.txtLinha.Text)
                f.CheckPorReferencia.Checked = True
                f.txtReferencia1.Text = "R4"
                ' With only the first reference filled in, the filter refuses with the single
                ' message asserted below; after R5 is added, R4..R5 gives 00004 and 00005.
                f.Button1.PerformClick()
                f.txtReferencia2.Text = "R5"
                f.Button1.PerformClick()
                Assert.Equal("2 Registros Filtrados.", f.Label1.Text)
                Assert.Equal({"Favor Selecionar Referência Inicial e Final dos Produtos."}, c.Textos)
            End Using
            f.Close()
        Next
    End Sub
    <Fact>
    Public Sub ProcessarGravaOsCamposDosFiltradosNosDoisDialetos()
        For Each sql In {False, True}
            Dim f = Filtrada(sql)
            Using c As New Caixas
                ' Processing with no option ticked only shows a message and changes nothing.
                f.btProcessar.PerformClick()
                Assert.Equal({"Nenhuma das opções Foram Selecionadas."}, c.Textos)
                f.CheckCBenef.Checked = True
                f.txtCBenef.Text = "SP'00001" ' the apostrophe beside 1 on a Brazilian keyboard
                f.CheckPrecoAVista.Checked = True
                f.txtPrecoAVista.Text = "12,5"
                f.CheckMargemTabela.Checked = True
                f.txtMargemTabela.Text = "50"
                f.CheckAtualizarCest.Checked = True
                f.txtCest.Text = "0100100"
                f.CheckCSTPIS.Checked = True
                f.txtCSTPIS.Text = "01"
                f.CheckLinha.Checked = True
                f.ComboLinha.Text = "Escolar"
                f.ProdutoInativo.Checked = True
                ' Trace for the table price with a 50 % margin on cost: 00002 costs 4 and gets 6,
                ' 00003 costs 1 and gets 1,5, and 00004 costs 2 and gets 3. The cash price is set
                ' to 12,5.
                f.btProcessar.PerformClick()
                Assert.Equal("Operação Concluída: 3 Processados.", c.Textos.Last)
                f.CheckPorPercentual.Checked = True
                f.txtPrecoAVista.Text = "10"
                ' With "by percentage" ticked, 10 raises the cash price 12,5 by 10 % to 13,75, the
                ' value asserted below; the other options stay ticked and write the same values
                ' again.
                f.btProcessar.PerformClick()
            End Using
            Dim t = Ler(Banco, "select estoque_codigo, estoque_avista, estoque_tabela, cest, cstpis, estoque_linha, estoque_ativo, CBenef from produtos where estoque_codigo between '00001' and '00005' order by 1")
            Assert.Equal({"00001;6;;;;1;True;", "00002;13,75;6;0100100;01;2;False;SP'00001", "00003;13,75;1,5;0100100;01;2;False;SP'00001", "00004;13,75;3;0100100;01;2;False;SP'00001", "00005;15;;;;1;True;"},
                         t.Rows.Cast(Of DataRow).Select(Function(r) String.Join(";", r.ItemArray)))
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub ProcessarIBSCBSConfereValorEClassTrib()
        For Each sql In {False, True}
            Dim f = Filtrada(sql)
            Using c As New Caixas
                ' Processing with the CST box ticked but empty gives the first message; CST 200
                ' with cClassTrib 000001 gives the incompatibility message, and 200001 is
                ' accepted.
                f.chkIBSCBS_CST.Checked = True
                f.btProcessar.PerformClick()
                f.txtIBSCBS_CST.Text = "200"
                f.chkIBSCBS_cClassTrib.Checked = True
                f.txtIBSCBS_cClassTrib.Text = "000001"
                f.btProcessar.PerformClick()
                f.txtIBSCBS_cClassTrib.Text = "200001"
                f.ChkIBSAliquota.Checked = True
                f.btProcessar.PerformClick()
                f.txtIBSAliquota.Text = "0,1"
                f.btProcessar.PerformClick()
                ' Each text box is enabled only while its check box is ticked; the CBS rate box
                ' was never ticked.
                Assert.True(f.txtIBSCBS_CST.Enabled And f.txtIBSAliquota.Enabled And Not f.txtCBSAliquota.Enabled)
                Assert.Equal({"Atenção! informar IBS_CST", "Atenção! CST não é compatível com cClass Informada.", "Atenção! informar Aliquota IBS", "Operação Concluída: 3 Processados."}, c.Textos)
                f.btLimpar.PerformClick() ' the next batch takes none of these
                f.txtCodigo1.Text = "00001"
                f.txtCodigo2.Text = "00005"
                ' After btLimpar, the full range 00001..00005 is processed with CST IPI only, and
                ' 00001 getting no IBS values shows that the cleared options were not carried
                ' over.
                f.Button1.PerformClick()
                f.CheckCSTIPI.Checked = True
                f.txtCSTIPI.Text = "50"
                f.btProcessar.PerformClick()
                Assert.Equal("Operação Concluída: 5 Processados.", c.Textos.Last)
            End Using
            ' The stored rate's decimal point is turned into a comma so that it compares with the
            ' "0,1" that was typed.
            Assert.Equal({"200;200001;0,1"}, Coluna("select distinct IBS_CST || ';' || IBS_cClassTrib || ';' || replace(IBS_AliqIBS, '.', ',') from produtos where estoque_codigo = '00003'"))
            Assert.Equal({";;"}, Coluna("select ifnull(IBS_CST, '') || ';' || ifnull(IBS_cClassTrib, '') || ';' || ifnull(IBS_AliqIBS, '') from produtos where estoque_codigo = '00001'"))
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub ProcessarComAtualizarLojasMudaTodasAsEmpresasEGravaLog()
        Dim f = Filtrada()
        ' A second company database holding 00003 and 00009 and registered as company 2; with
        ' AtualizarLojas set to S, processing also reaches it.
        Dim filial = CriarBanco(App_Path() & "filial.mdb", "Dados")
        Ler(filial, "insert into produtos (estoque_codigo) values ('00003'), ('00009')")
        Ler(App_Path() & "Empresa.mdb", "insert into empresa (Código, empresa, TipoBcoDados, BancoDeDados) values (2, 'Filial', 'ACCESS', ?)", filial)
        EscreveIni("Produtos", "AtualizarLojas", "S")
        ' The log is deleted so that the assertions read only this run.
        File.Delete(App_Path() & "LOGProdutos.dat")
        Using c As New Caixas
            f.CheckCSTIPI.Checked = True
            f.txtCSTIPI.Text = "50"
            f.btProcessar.PerformClick()
            ' Four processed: 00002..00004 in the store plus 00003 in the branch; 00009 lies
            ' outside the filter.
            Assert.Equal({"Operação Concluída: 4 Processados."}, c.Textos)
        End Using
        ' Ordered by the value, so 00009's untouched empty field comes before 00003's 50.
        Assert.Equal({"", "50"}, Ler(filial, "select ifnull(SitTribIpi, '') from produtos order by 1").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))
        Assert.Equal({"", "50", "50", "50", ""}, Coluna("select ifnull(SitTribIpi, '') from produtos order by estoque_codigo"))
        Assert.Contains("Alteracao Produtos em lote", File.ReadAllText(App_Path() & "LOGProdutos.dat"))
        Assert.Contains("sittribipi=? (50)", File.ReadAllText(App_Path() & "LOGProdutos.dat")) ' with the value it wrote
        f.Close()
    End Sub

    <Fact>
    Public Sub GerarEVerificarCodigosDeBarras()
        ' Codes compare as text, so the range "00001".."9" also takes in "12", which Button1 picks
        ' up after the insert below.
        Dim f = Filtrada(de:="00001", ate:="9")
        Ler(Banco, "insert into produtos (estoque_codigo, estoque_codbarras) values ('12', '')") ' a code shorter than five digits
        f.Button1.PerformClick()
        Using c As New Caixas
            f.CheckGerarCodBarras.Checked = True
            f.btProcessar.PerformClick()
            ' Four products had an empty barcode (00001, 00002, 00005, 12). The code is "2"
            ' followed by the product code padded to 11 digits and then the EAN-13 check digit:
            ' for 00001, 200000000001 gives the weighted sum 2 + 1×3 = 5, so the check digit is 5.
            Assert.Equal({"Foram gerados 4 código de barras."}, c.Textos)
            Assert.Equal({"2000000000015", "2000000000022", "123", "7891234567895", "2000000000053", "2000000000121"}, Coluna("select estoque_codbarras from produtos order by estoque_codigo"))
            f.CheckGerarCodBarras.Checked = False
            f.CheckVerificarCodBarras.Checked = True
            f.Button1.PerformClick()
            Preparar()
            ' Verification lists only 00003, since '123' fails and 00004's 7891234567895 passes.
            f.btProcessar.PerformClick()
        End Using
        ' Slashes in the date are replaced with dashes so that the date can be part of a file
        ' name.
        Assert.Equal(" Código de Barras do produto: 00003, Não Confere: 123" & vbCrLf, File.ReadAllText(App_Path() & "arquivos\CodBarras-Inconsistências-" & Replace(Today, "/", "-") & ".txt"))
        Assert.Equal(" Código de Barras do produto: 00003, Não Confere: 123" & vbCrLf, File.ReadAllText(Entregues().Single)) ' the list, handed to the desktop
        Assert.DoesNotContain("\", Entregues().Single) ' by the name the desktop finds it under
        f.Close()
    End Sub

    ''' <summary>Runs acao while the master password window, when shown, gets senha (Nothing: it is closed).</summary>
    Private Shared Sub ComSenha(senha As String, acao As Action)
        ' The timer ticks while acao waits in the password window's modal loop, so it can answer
        ' or close the window.
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each s In Application.OpenForms.OfType(Of FrmSenhaMaster).Where(Function(x) x.Visible).ToList
                                       If senha Is Nothing Then s.Close() Else s.txtSenha.Text = senha : s.btOk.PerformClick()
                                   Next
                               End Sub
            t.Start()
            acao()
        End Using
    End Sub

    <Fact>
    Public Sub ZerarEstoquePedeConfirmacoesESenhaMaster()
        Dim f = Filtrada()
        Using c As New Caixas
            f.CheckZerarEstoque.Checked = True
            ' Closing the password window leaves the stock as it was, after the two confirmations
            ' and a refusal message.
            ComSenha(Nothing, Sub() f.btProcessar.PerformClick())
            Assert.Equal({"5", "5", "5", "5", "5"}, Coluna("select Entradas from produtos order by estoque_codigo"))
            f.CheckZerarEstoque.Checked = True
            ComSenha("segredo", Sub() f.btProcessar.PerformClick())
            Assert.Equal({"Atenção! esta opção zera a quantidade em estoque, de todos os produtos filtrados, confirma ?", "Confirma zerar estoque da loja:  ?", "Usuário não autorizado."}, c.Textos.Take(3))
            Assert.Equal("Operação Concluída: 3 Processados.", c.Textos.Last)
        End Using
        ' Only 00002..00004 are zeroed, in both the previous stock and the entries.
        Assert.Equal({"5;5", "0;0", "0;0", "0;0", "5;5"}, Coluna("select Estoque_Anterior || ';' || Entradas from produtos order by estoque_codigo"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ExcluirProdutosSemVendaDesdeAData()
        Dim f = Filtrada(de:="00001", ate:="00005")
        ' Movements for 00001 and 00002, to show that deleting a product removes its movements
        ' too.
        Ler(Banco, "insert into movimento (CodPro) values ('00001'), ('00002')")
        Using c As New Caixas
            f.CheckNaoCompram.Checked = True
            f.CheckExcluirProdutos.Checked = True
            f.DataUltimaVenda.Value = Today.AddYears(-1)
            ' A date less than two years back is refused with a warning and the operation is
            ' cancelled.
            f.btProcessar.PerformClick()
            f.DataUltimaVenda.Value = New Date(2019, 6, 3) ' 3 June, not 6 March (00003 sold on 1 May)
            f.Button1.PerformClick()
            ' Last sales before 3 June 2019 are 00001 (January 2019), 00003 (May 2019) and 00004
            ' (2018), so three products are deleted and 00002 and 00005 remain.
            ComSenha("segredo", Sub() f.btProcessar.PerformClick())
            Assert.Equal({"Atenção! Verificar data da última venda menor de 2 anos.", "Operação cancelada.", "Atenção! esta opção excluirá 3 Registros Filtrados., confirma ?", "Operação concluída."}, c.Textos)
        End Using
        Assert.Equal({"00002", "00005"}, Coluna("select estoque_codigo from produtos order by 1"))
        Assert.Equal({"00002"}, Coluna("select CodPro from movimento"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ExportarFiltradosParaPlanilhaEAbrirNaTelaDeImportacao()
        Dim f = Filtrada()
        Using c As New Caixas
            f.Button4.PerformClick() ' Exportar Filtro Estoque, as Exportar Filtro Excel
            ' Button5 opens the import window with the workbook just exported.
            f.Button5.PerformClick()
            Dim importar = Application.OpenForms.OfType(Of FrmImportarCSV).Single
            Dim arquivo = importar.txtCaminhoArquivoExcel.Text
            Preparar()
            importar.btAbrir.PerformClick()
            Assert.Equal(File.ReadAllBytes(arquivo), File.ReadAllBytes(Entregues().Single)) ' the workbook, handed to the desktop
            importar.Close()
            f.Button2.PerformClick()
            ' With the filter cleared, Button3 only asks for a filter.
            f.Button3.PerformClick()
            Assert.Equal({"Confirma exportar os produtos filtrados?", "Arquivo criado em " & arquivo & " 3 Registros.", "Selecionar filtro"}, c.Textos)
        End Using
        f.Close()
    End Sub
End Class

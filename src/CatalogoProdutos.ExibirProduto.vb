' CamposText copies the current Produtos record into the form's controls, formatting prices, costs
' and quantities and turning DBNull values into blanks, zeros or default choices. Four settings
' read through Fu_le_Meuini each decide whether one of the totals for open orders, reservations,
' warehouse and purchase orders is computed. The available quantity is then derived from the stock
' balance minus those totals. Lookup codes are resolved into combo text through VerificarCombos,
' and margins can be recomputed over average cost. Finally the shared Conexao is closed and three
' grids are refreshed, all after Produtos has been filled.
#Region "Imports"

Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Reports
Imports ModelNFe
Imports DaoNFe
Imports System.Net.Mail
Imports Microsoft.SqlServer.Management.Smo
Imports System.ServiceProcess
Imports System.Data.OleDb
Imports System.Data.Common

#End Region

Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

#Region "CamposText"
    Private Sub CamposText()

        For Each Combo In {txtUnidade, txtECF, ComboCCusto} : Combo.SelectedIndex = -1 : Next ' lists the product may leave blank
        txtCodigo.Text = Produtos.estoque_codigo
        txtDescricao.Text = Produtos.estoque_descrição
        txtReferencia.Text = Produtos.estoque_referência
        txtSKU.Text = Produtos.SKU
        txtCodBarras.Text = Produtos.estoque_CodBarras
        txtComplemento.Text = Produtos.estoque_descrição2
        txtReduzida.Text = Produtos.estoque_DescrReduzida
        ' Prices use DecimalValor decimal places, while ICMS, commission and dimensions use 2 and
        ' the three cost fields use 5.
        txtAVista.Text = FormatNumber(Produtos.estoque_avista, DecimalValor)
        txtTabela.Text = FormatNumber(Produtos.estoque_tabela, DecimalValor)
        txtPromocao.Text = FormatNumber(Produtos.estoque_promocao, DecimalValor)
        txtAtacado.Text = FormatNumber(Produtos.estoque_desconto, DecimalValor)
        txtQteMin.Text = Produtos.estoque_ultqte
        ComboDespesa.Text = Produtos.TipoDespesa
        ComboCCusto.Text = Produtos.CentroCusto
        txtCBenef.Text = Produtos.CBenef
        ' Only the exact string "1" checks the box, so DBNull and any other stored value both
        ' leave substitution unchecked.
        If IsDBNull(Produtos.SubstTributária) Then
            CheckSubstTrib.Checked = False
        Else
            If Produtos.SubstTributária = "1" Then
                CheckSubstTrib.Checked = True
            Else
                CheckSubstTrib.Checked = False
            End If
        End If
        ' Only the first character of SitTributária is shown as the origin here; the remaining
        ' characters are read further down as the situation code.
        If IsDBNull(Produtos.SitTributária) Then txtOrigem.Text = "" Else txtOrigem.Text = Mid(Produtos.SitTributária, 1, 1)
        If IsDBNull(Produtos.estoque_Cadastro) Then
            txtCadastro.Text = ""
        Else
            txtCadastro.Text = Produtos.estoque_Cadastro
        End If
        txtICMS.Text = FormatNumber(Produtos.estoque_icms, 2)
        txtComissao.Text = FormatNumber(Produtos.Percomissao, 2)
        txtObservacoes.Text = Produtos.estoque_memo

        ' A DBNull package blanks the box and appends a line to LOGProdutos.dat under App_Path.
        ' The line holds the time, the user name padded to 20 characters, the product code already
        ' placed in txtCodigo and the MySql text.
        If IsDBNull(Produtos.Pacote) Then
            txtPacote.Text = ""
            MeuLog.log(String.Format(Now & " - Produtos(Pacote alterado para zero) - " & Trim(NomeDoUsuário).PadRight(20) & " - Salvando Produto. " & Trim(txtCodigo.Text) & " - " & MySql), App_Path() & "LOGProdutos.dat")
        Else
            txtPacote.Text = Produtos.Pacote
        End If
        txtPeso.Text = IIf(IsDBNull(Produtos.estoque_pesoliq), "", Produtos.estoque_pesoliq)
        txtCustoMedio.Text = FormatNumber(Produtos.estoque_custoMédio, 5)
        txtCustoCompra.Text = FormatNumber(Produtos.estoque_CustoReposição, 5)
        txtÚltimoCusto.Text = FormatNumber(Produtos.estoque_ultcusto, 5)
        txtECF.Text = Produtos.cfop

        ' Each of the four totals has its own setting, and only "S" after trimming and
        ' upper-casing enables it. When a setting is off, the matching box is blanked or set to 0
        ' instead.
        If Fu_le_Meuini("Produtos", "totalizarpedidosemaberto", 3).Trim.ToUpper = "S" Then
            VerificarPedidosEmAberto(txtCodigo.Text.Trim)
        Else
            txtPedidos.Text = ""
        End If
        ' These defaults run between the totals so that no box is left empty. The same checks
        ' repeat after the totals because the disabled branches can write "" back, as txtReserva
        ' does. CDbl("") would then fail in the availability calculation.
        If txtGalpão.Text.Trim = "" Then txtGalpão.Text = 0
        If txtPedidos.Text.Trim = "" Then txtPedidos.Text = 0
        If txtReserva.Text.Trim = "" Then txtReserva.Text = 0

        If Fu_le_Meuini("Produtos", "totalizarpedidosemReserva", 3).Trim.ToUpper = "S" Then
            VerificarPedidosEmReserva(txtCodigo.Text.Trim)
        Else
            txtReserva.Text = ""
        End If
        If Fu_le_Meuini("Produtos", "totalizarpedidosGalpao", 3).Trim.ToUpper = "S" Then
            VerificarPedidosGalpão(txtCodigo.Text.Trim)
        Else
            txtGalpão.Text = 0
        End If
        If Fu_le_Meuini("Produtos", "totalizarpedidoDeCompra", 3).Trim.ToUpper = "S" Then
            VerificarPedidosDeCompra(txtCodigo.Text.Trim)
        Else
            TxtPedCompra.Text = ""
        End If
        If txtGalpão.Text.Trim = "" Then txtGalpão.Text = 0
        If txtPedidos.Text.Trim = "" Then txtPedidos.Text = 0
        If txtReserva.Text.Trim = "" Then txtReserva.Text = 0
        ' Units whose text contains MT or KG show balances with three decimals, and all other
        ' units show whole numbers. For example, a KG item with previous stock 10, entries 5.5 and
        ' exits 3.25 shows a current balance of 12.250.
        If Produtos.estoque_unidade.Contains("MT") Or Produtos.estoque_unidade.Contains("KG") Then
            txtSaldoAtual.Text = FormatNumber(Produtos.Estoque_Anterior + Produtos.entradas - Produtos.Saídas, 3)
            txtEntradas.Text = FormatNumber(Produtos.entradas, 3)
            txtSaldoAnterior.Text = FormatNumber(Produtos.Estoque_Anterior, 3)
            txtSaidas.Text = FormatNumber(Produtos.Saídas, 3)
        Else
            txtSaldoAtual.Text = FormatNumber(Produtos.Estoque_Anterior + Produtos.entradas - Produtos.Saídas, 0)
            txtEntradas.Text = Format(Produtos.entradas, 0)
            txtSaldoAnterior.Text = Format(Produtos.Estoque_Anterior, 0)
            txtSaidas.Text = Format(Produtos.Saídas, 0)
        End If

        ' Available stock is the displayed balance minus the totalled orders, reserve and
        ' warehouse, each parsed back from its box. For example, 12.250 - 2 - 1 - 0 = 9.25, which
        ' is then formatted with MascaraQtde. txtReserva is overwritten with the stored
        ' estoque_reserva only after this subtraction, so the subtraction uses the totalled
        ' reserve.
        txtDisponível.Text = Format(CDbl(txtSaldoAtual.Text) - CDbl(txtPedidos.Text) - CDbl(txtReserva.Text) - CDbl(txtGalpão.Text), MascaraQtde)
        txtReserva.Text = IIf(IsDBNull(Produtos.estoque_reserva), 0, Produtos.estoque_reserva)

        txtMinimo.Text = IIf(IsDBNull(Produtos.estoque_minimo), 0, Produtos.estoque_minimo)
        txtBaixarEstoque.Text = IIf(IsDBNull(Produtos.estoque_codfor), 0, Produtos.estoque_codfor)
        txtLucroIVA.Text = IIf(IsDBNull(Produtos.SubstMargem), 0, Produtos.SubstMargem)
        txtSubstTributaria.Text = IIf(IsDBNull(Produtos.IcmsSubsTTrib), 0, Produtos.IcmsSubsTTrib)
        txtNCM.Text = IIf(IsDBNull(Produtos.NCM), 0, Produtos.NCM)
        TxtBaseCalculo.Text = IIf(IsDBNull(Produtos.IcmsBaseCalc), 0, Produtos.IcmsBaseCalc)

        txtCest.Text = Produtos.cest
        txtPreçoSite.Text = FormatNumber(IIf(IsDBNull(Produtos.PreçoSite), 0, Produtos.PreçoSite), 2)
        ' Only origin digits 0, 1 and 2 are expanded into labels, and any other digit stays as the
        ' bare character.
        Select Case txtOrigem.Text
            Case "0"
                txtOrigem.Text = "0 - Nacional"
            Case "1"
                txtOrigem.Text = "1 - Estrangeira - Importação Direta"
            Case "2"
                txtOrigem.Text = "2 - Estrangeira - Adquirida no Mercado Interno"
        End Select
        ' A trimmed length of 4 is read as origin plus a three-digit code, so "0102" shows the 102
        ' label. Any other length takes characters 2 and 3 as a two-digit code. A code with no
        ' matching Case leaves txtSit2 with whatever text it already held.
        If Not IsDBNull(Produtos.SitTributária) Then
            If Len(Trim(Produtos.SitTributária)) = 4 Then
                Select Case Mid(Produtos.SitTributária, 2, 3)
                    Case "101"
                        txtSit2.Text = "101 - Tributada Com Permissão de Crédito"
                    Case "102"
                        txtSit2.Text = "102 - Tributada Sem Permissão de Crédito"
                    Case "103"
                        txtSit2.Text = "103 - Isenção do Icms para Faixa de Receita Bruta"
                    Case "201"
                        txtSit2.Text = "201 - Tributada Com Permissão de Crédito e Com Cobrança do ICMS por ST"
                    Case "202"
                        txtSit2.Text = "202 - Tributada Sem Permissão de Crédito e Com Cobrança do ICMS por ST"
                    Case "203"
                        txtSit2.Text = "203 - Isenção do Icms para Faixa de Receita Bruta e Com Cobrança do ICMS por ST"
                    Case "300"
                        txtSit2.Text = "300 - Imune"
                    Case "400"
                        txtSit2.Text = "400 - Não Tributada"
                    Case "500"
                        txtSit2.Text = "500 - Icms Cobrado Anteriormente por ST ou por Antecipação"
                    Case "900"
                        txtSit2.Text = "900 - Outros"
                End Select
            Else
                Select Case Mid(Produtos.SitTributária, 2, 2)
                    Case "00"
                        txtSit2.Text = "00 - Tributada Integralmente"
                    Case "10"
                        txtSit2.Text = "10 - Tributada Com Cobrança do Icms por ST"
                    Case "20"
                        txtSit2.Text = "20 - Com Redução da base de Cálculo"
                    Case "30"
                        txtSit2.Text = "30 - Isenta ou Não Tributada e Com Cobrança do Icms por ST"
                    Case "40"
                        txtSit2.Text = "40 - Isenta"
                    Case "41"
                        txtSit2.Text = "41 - Não Tributada"
                    Case "50"
                        txtSit2.Text = "50 - Suspensão"
                    Case "51"
                        txtSit2.Text = "51 - Diferimento"
                    Case "60"
                        txtSit2.Text = "60 - Cobrado Anteriormente por ST"
                    Case "70"
                        txtSit2.Text = "70 - Com redução da base de cálculo e cobrança do ICMS por ST"
                    Case "90"
                        txtSit2.Text = "90 - Outras"
                End Select
            End If
        Else
            txtSit2.Text = ""
        End If

        txtFigura.Text = Produtos.estoque_figura
        ' The image path is the figuras folder under App_Path plus the trimmed file name. An empty
        ' name therefore points at the folder itself.
        PictureBox1.ImageLocation = App_Path() & "figuras\" & Trim(txtFigura.Text)

        ' Here DBNull counts as active, and the commission flag below also treats DBNull as
        ' checked. This is the opposite of the substitution check above.
        If IsDBNull(Produtos.estoque_ativo) Then
            CheckAtivo.Checked = True
        Else
            If Produtos.estoque_ativo = "1" Then CheckAtivo.Checked = True Else CheckAtivo.Checked = False
        End If

        If IsDBNull(Produtos.comissionar) Then
            CheckNãoComissionar.Checked = True
        Else
            If Produtos.comissionar = "1" Then CheckNãoComissionar.Checked = True Else CheckNãoComissionar.Checked = False
        End If
        If Produtos.estoque_grade = "1" Then CheckGrade.Checked = True Else CheckGrade.Checked = False
        Tributo.Text = FormatNumber(Produtos.tributo, 2)
        TributoST.Text = FormatNumber(Produtos.tributoST, 2)
        TxtCombustível.Text = Produtos.Combustível
        TxtDescANP.Text = Produtos.DescANP
        If IsDBNull(Produtos.Cubagem) Then TxtCubagem.Text = "" Else TxtCubagem.Text = Format(Produtos.Cubagem, "0.000")
        ' DBNull or "0" shows Garantia, and any other stored value shows Validade.
        If IsDBNull(Produtos.TipoValidade) Then ComboTipoValidade.Text = "Garantia" Else If Produtos.TipoValidade = "0" Then ComboTipoValidade.Text = "Garantia" Else ComboTipoValidade.Text = "Validade"
        TxtDiasValidade.Text = Produtos.ValidadeDias
        TxtTempoReposição.Text = Trim(Produtos.TempoReposição)

        txtComprar.Text = Produtos.comprar
        TxtAltura.Text = FormatNumber(Produtos.Altura, 2)
        TxtLargura.Text = FormatNumber(Produtos.Largura, 2)
        TxtComprimento.Text = FormatNumber(Produtos.Comprimento, 2)


        ' Each lookup query is built by concatenating the product's stored code into the SQL text.
        ' Only the unidade query quotes a string, and it doubles single quotes inside it. The
        ' linha call passes Produtos.estoque_linha as its third argument, while the others pass
        ' the ws_ variables.
        VerificarCombos(txtLinha, "linha_descricao", Produtos.estoque_linha, "Linha", "select * from linha where linha_codigo=" & Produtos.estoque_linha & ";")
        VerificarCombos(txtSetor, "setor_descricao", ws_codSetor, "Setor", "select * from setor where setor_codigo=" & Produtos.estoque_setor & ";")
        VerificarCombos(txtMarca, "marca", ws_CodMarca, "marca", "select * from marca where código=" & Produtos.estoque_marca & ";")
        VerificarCombos(txtUnidade, "unidade_descricao", ws_codUnidade, "Unidade", "select * from unidade where unidade_descricao='" & Replace(Produtos.estoque_unidade, "'", "''") & "';")
        VerificarCombos(txtLocalizacao, "descrição", ws_codLocal, "localização", "select * from localização where código=" & Produtos.estoque_local & ";")
        VerificarCombos(txtMoeda, "descrição", ws_codMoeda, "moedas", "select * from moedas where código=" & Produtos.Moeda & ";")
        VerificarCombos(txtTipo, "descrição", ws_codTipoProduto, "TipoProduto", "select * from tipoproduto where código=" & Produtos.TipoProduto & ";")

        lblNcm.Text = ""
        txtDescMaximo.Text = IIf(IsDBNull(Produtos.DesctoMaximo), 0, Produtos.DesctoMaximo)

        ' A value equal to the default date at midnight is treated as no recorded sale and shown
        ' blank. With an SQL back end the date goes through FormatarData; otherwise the Date is
        ' assigned to the box directly.
        If Produtos.estoque_UltVenda = #12:00:00 AM# Then
            txtUltimaVenda.Text = ""
        Else
            If TipoBcoDados = "SQL" Then
                txtUltimaVenda.Text = FormatarData(Produtos.estoque_UltVenda)
            Else
                txtUltimaVenda.Text = Produtos.estoque_UltVenda
            End If
        End If
        txtBarrasCaixa.Text = Produtos.CodBarrasCaixa
        txtBarrasCaixaQtde.Text = Produtos.CodBarrasCaixaQtde
        txtCstPis.Text = Produtos.CSTPis
        txtCstCofins.Text = Produtos.CSTCofins
        txtCSTIPI.Text = Produtos.SitTribIpi
        txtICMSCompra.Text = FormatNumber(Produtos.ICMSCompra, 2)
        txtCor.Text = Produtos.Cor
        txtTamanho.Text = Produtos.Tamanho
        txtModelo.Text = Produtos.Modelo
        txtCatalogo.Text = Produtos.Composição
        txtValidade.Text = Produtos.Validade
        txtCódigoSite.Text = Produtos.CódigoSite
        ' An empty average cost becomes 0 so that the CDbl calls in the margin block can parse it.
        If txtCustoMedio.Text.Trim = "" Then txtCustoMedio.Text = 0

        ' The stored margins are shown first and are kept unless the CalculaMargem setting
        ' replaces them.
        txtMargemAVista.Text = FormatNumber(Produtos.estoque_margem, 2)
        txtMargemTabela.Text = FormatNumber(Produtos.estoque_margem2, 2)
        txtMargemPromocao.Text = FormatNumber(Produtos.estoque_margem3, 2)
        ' This setting is compared after trimming but without upper-casing, unlike the order-total
        ' settings. When it is "S", each margin becomes markup over average cost, price*100/cost -
        ' 100; a price of 15 over a cost of 10 gives 50.00. A zero price or zero cost yields 0.
        ' txtMargemPreçoSite is assigned only inside this block.
        If Trim(Fu_le_Meuini("produtos", "CalculaMargem", 3)) = "S" Then

            If CDbl(txtTabela.Text) > 0 And CDbl(txtCustoMedio.Text) > 0 Then txtMargemTabela.Text = FormatNumber(CDbl(txtTabela.Text) * 100 / CDbl(txtCustoMedio.Text) - 100, 2) Else txtMargemTabela.Text = 0
            If CDbl(txtAVista.Text) > 0 And CDbl(txtCustoMedio.Text) > 0 Then txtMargemAVista.Text = FormatNumber(CDbl(txtAVista.Text) * 100 / CDbl(txtCustoMedio.Text) - 100, 2) Else txtMargemAVista.Text = 0
            If CDbl(txtPromocao.Text) > 0 And CDbl(txtCustoMedio.Text) > 0 Then txtMargemPromocao.Text = FormatNumber(CDbl(txtPromocao.Text) * 100 / CDbl(txtCustoMedio.Text) - 100, 2) Else txtMargemPromocao.Text = 0
            If CDbl(txtPreçoSite.Text) > 0 And CDbl(txtCustoMedio.Text) > 0 Then txtMargemPreçoSite.Text = FormatNumber(CDbl(txtPreçoSite.Text) * 100 / CDbl(txtCustoMedio.Text) - 100, 2) Else txtMargemPreçoSite.Text = 0
        End If
        txt_IBS_cClassTrib.Text = Produtos.IBS_cClassTrib
        combo_IBS_CST.Text = Produtos.IBS_CST
        txtAliqIBS.Text = Produtos.IBS_AliqIBS
        txtAliqCBS.Text = Produtos.IBS_AliqCBS

        ' Once loaded, the code box is disabled so the key shown cannot be edited in place.
        txtCodigo.Enabled = False
        ' The shared Conexao is closed if it is still open, and only then are the purchase, entry
        ' and adjustment grids refreshed. The refresh comes last, after every field on the form
        ' has been set.
        If Conexao.State = ConnectionState.Open Then Conexao.Close()
        VerificarDataGridviewCompras()
        VerificarDataGridviewEntradas()
        VerificarDataGridviewAjuste()
    End Sub
#End Region

End Class

Imports System.Data.OleDb
Imports System.IO
Imports Produtos.Produtos
Imports Produtos.Model

Partial Public Class AlteracaoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one UPDATE for the products behind the grid's filter from the checked options, unless
    ''' one of three special modes is checked: barcode generation, barcode check, or deletion of
    ''' products without sales. Each special mode does its own work and returns before the batch
    ''' update. The stock-reset prompts run before the permission and empty-grid checks, so a user
    ''' without permission still sees them and the master-password dialog before being stopped.
    ''' </summary>
    Private Sub btProcessar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btProcessar.Click
        Dim i, Gerados As Integer
        Dim Codigo As String
        Dim Soma, MultiploDeDez, Digito As Integer

        ' ws_opção and Valores are reset on every click and filled side by side: ws_opção gets
        ' "column=?" fragments and Valores gets the matching values through Parametro. A value
        ' left over from an earlier click would shift every placeholder after it.
        ws_opção = ""
        Valores.Clear()

        'esta opçao zera estoque do filtro
        If CheckZerarEstoque.Checked Then
            If MsgBox("Atenção! esta opção zera a quantidade em estoque, de todos os produtos filtrados, confirma ?", vbQuestion + vbYesNo) = vbNo Then
                CheckZerarEstoque.Checked = False
                Exit Sub
            End If
            ' Empresas is loaded here for the confirmation text and the log line. On clicks where
            ' stock is not reset, the later log lines use whatever Empresas already holds.
            Empresas = Oempresa.ConsultarEmpresaPorCódigo(CódigoDaEmpresa)

            If MsgBox("Confirma zerar estoque da loja: " + Empresas.NomeDaEmpresa + " ?", vbQuestion + vbYesNo) = vbNo Then
                CheckZerarEstoque.Checked = False
                Exit Sub
            End If
            ' senhadesconto is read only after this modal dialog returns. When it is false the
            ' click is abandoned and the stock-reset box is unchecked, so the next click skips
            ' this block.
            FrmSenhaMaster.ShowDialog()
            If senhadesconto = False Then
                MsgBox("Usuário não autorizado.", vbInformation)
                FrmSenhaMaster.Close()
                CheckZerarEstoque.Checked = False
                Exit Sub
            End If
            btProcessar.Enabled = True
            ' The reset fragment is written while ws_opção is still empty, so it needs no leading
            ' comma. Its three zero literals are embedded in the text and add nothing to Valores.
            ws_opção = ws_opção & " estoque_anterior='0', saídas='0',entradas='0' "

            'log zerar estoque
            MeuLog.log(String.Format(Now & " - Zerar estoque selecionado - " & Trim(NomeDoUsuário).PadRight(20) & " - " & Empresas.NomeDaEmpresa), PastaSistema & "LOGProdutos.dat")
        End If 'zerar estoque 

        ' Permission is checked after the reset prompts but before any other fragment is built. A
        ' refusal leaves ws_opção holding at most the reset text, and the next click clears it.
        If PermissãoParaAlterar = False Then
            MsgBox("Usuário Não tem Permissão Para Alterar.", vbCritical)
            Exit Sub
        End If

        ' The barcode modes below walk the grid rows, so a grid with no rows leaves nothing to
        ' process.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Selecionar filtro.", vbInformation)
            Exit Sub
        End If

        ' Every option block follows the same pattern: add a comma when ws_opção already holds a
        ' fragment, then append "column=?" and queue the value with Parametro. For example, CEST
        ' and CST PIS both checked give " cest=?, cstpis=?", with Valores holding the two texts in
        ' that order.
        If CheckAtualizarCest.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " cest=" + Parametro(txtCest.Text.Trim)
        End If

        If CheckCSTPIS.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " cstpis=" + Parametro(txtCSTPIS.Text.Trim)
        End If

        If CheckCSTCOFINS.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " cstcofins=" + Parametro(txtCSTCOFINS.Text.Trim)
        End If

        If CheckCSTIPI.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " sittribipi=" + Parametro(txtCSTIPI.Text.Trim)
        End If

        If CheckEstoqueMinimo.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " estoque_minimo=" & Parametro(Trim(txtEstoqueMinimo.Text))
        End If

        If CheckICMS.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " estoque_icms=" & Parametro(Trim(txtICMS.Text))
        End If

        If CheckClassFiscal.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ' ws_codigocombo is read right after VerificarCombos, which receives the table, the
            ' typed text, and the description and code column names. Here the code is embedded in
            ' quotes. The line, sector, brand, location and currency codes below are embedded
            ' without quotes. None of these add to Valores.
            VerificarCombos("clafiscal", txtClassFiscal.Text, "descricao", "codigo")
            ws_opção = ws_opção & " estoque_clafiscal='" & ws_codigocombo & "'"
        End If


        If CheckUnidade.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " estoque_unidade=" & Parametro(txtUnidade.Text)
        End If

        If CheckMoeda.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            VerificarCombos("moedas", txtMoeda.Text, "descrição", "código")
            ws_opção = ws_opção & " moeda=" & ws_codigocombo
        End If

        If CheckSitTrib.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " sittributária=" & Parametro(Trim(txtSitTrib.Text))
        End If

        If CheckIVA.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " SubstMargem=" & Parametro(Trim(txtIVA.Text))
        End If

        If CheckCodSitTrib.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " codsubsttributária=" & Parametro(Trim(txtCodSitTrib.Text))
        End If

        If CheckClassFiscalNfe.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " NCM=" & Parametro(Trim(txtClassFiscalNfe.Text))
        End If

        If ChkEcfAliquota.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " cfop=" & Parametro(Trim(TxtEcfAliquota.Text))
        End If

        If CheckLinha.Checked Then
            VerificarCombos("linha", ComboLinha.Text, "linha_descricao", "linha_codigo")
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " estoque_linha=" & ws_codigocombo & " "
        End If

        If CheckSetor.Checked Then
            VerificarCombos("setor", ComboSetor.Text, "setor_descricao", "setor_codigo")
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " estoque_setor=" & ws_codigocombo & " "
        End If

        If CheckMarca.Checked Then
            VerificarCombos("marca", ComboMarca.Text, "marca", "código")
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " estoque_marca=" & ws_codigocombo & " "
        End If

        If CheckLocal.Checked Then
            VerificarCombos("localização", ComboLocal.Text, "descrição", "código")
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " estoque_local=" & ws_codigocombo & " "
        End If

        ' One confirmation covers all three margin options. Answering No leaves ws_opção and
        ' Valores partly built; both are cleared on the next click.
        If CheckMargemAvista.Checked = True Or CheckMargemTabela.Checked = True Or CheckMargemPromoção.Checked = True Then
            If MsgBox("Atenção! esta opção irá recalcular os preços, baseados no custo médio dos produtos, gerando novos valores de acordo com a margem informada, para todos os produtos filtrados, esta operação é irreversivel, confirma ?", vbQuestion + vbYesNo) = vbNo Then
                Exit Sub
            End If
        End If

        ' Margin mode sets the price from the average cost, not from the old price. With cost 10
        ' and margin 30 the factor is 30 / 100 = 0.3, and the new price is 10 + 10 * 0.3 = 13. A
        ' blank margin stops the click and focuses the box.
        If CheckMargemAvista.Checked Then
            If txtMargemAvista.Text.Trim = "" Then
                MsgBox("Verificar Margem a Vista.", vbInformation)
                txtMargemAvista.Focus()
                Exit Sub
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ' The factor is computed in VB, so the box must hold a number for the implicit
            ' conversion of its text. On SQL the result is turned into text with the current
            ' culture and a decimal comma is replaced by a point, so 0,3 becomes 0.3. The other
            ' branch embeds the culture's text as it is. Either way the factor sits inside quotes
            ' in the statement, not in Valores.
            If TipoBcoDados = "SQL" Then
                ws_opção = ws_opção & " estoque_avista=estoque_customédio + estoque_customédio * '" & Replace((txtMargemAvista.Text / 100), ",", ".") & "' "
            Else
                ws_opção = ws_opção & " estoque_avista=estoque_customédio + estoque_customédio * '" & txtMargemAvista.Text / 100 & "' "
            End If
        End If

        If CheckMargemTabela.Checked Then
            If txtMargemTabela.Text.Trim = "" Then
                MsgBox("Verificar Margem de tabela.", vbInformation)
                txtMargemTabela.Focus()
                Exit Sub
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If TipoBcoDados = "SQL" Then
                ws_opção = ws_opção & " estoque_tabela=estoque_customédio + estoque_customédio * '" & Replace((txtMargemTabela.Text / 100), ",", ".") & "' "
            Else
                ws_opção = ws_opção & " estoque_tabela=estoque_customédio + estoque_customédio * '" & txtMargemTabela.Text / 100 & "' "
            End If
        End If

        If CheckMargemPromoção.Checked Then
            If txtMargemPromoção.Text.Trim = "" Then
                MsgBox("Verificar Margem Promoção.", vbInformation)
                txtMargemPromoção.Focus()
                Exit Sub
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If TipoBcoDados = "SQL" Then
                ws_opção = ws_opção & " estoque_promocao=estoque_customédio + estoque_customédio * '" & Replace((txtMargemPromoção.Text / 100), ",", ".") & "' "
            Else
                ws_opção = ws_opção & " estoque_promocao=estoque_customédio + estoque_customédio * '" & txtMargemPromoção.Text / 100 & "' "
            End If
        End If

        ' Weight is bound as a parameter. On SQL a decimal comma is first replaced by a point, so
        ' 1,5 is sent as 1.5.
        If CheckPeso.Checked = True Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If TipoBcoDados = "SQL" Then
                ws_opção = ws_opção & " estoque_pesoliq=" & Parametro(Trim(txtPeso.Text.Replace(",", ".")))
            Else
                ws_opção = ws_opção & " estoque_pesoliq=" & Parametro(Trim(txtPeso.Text))
            End If
        End If

        ' A blank box is set to 0 first. CheckPorValor picks the mode for all price and quantity
        ' options below: checked sets the column to the typed value, unchecked raises it by that
        ' percentage. For example, cost 20 with 10 gives 20 + (20 * 10) / 100 = 22. With 0, value
        ' mode writes zero and percentage mode leaves the column unchanged.
        If CheckCustoMedio.Checked Then
            If Trim(txtCustoMedio.Text) = "" Then
                txtCustoMedio.Text = 0
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If CheckPorValor.Checked Then
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_customédio=" & Parametro(Trim(txtCustoMedio.Text.Replace(",", ".")))
                Else
                    ws_opção = ws_opção & " estoque_customédio=" & Parametro(Trim(txtCustoMedio.Text))
                End If
            Else
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_customédio=estoque_customédio + (estoque_customédio * " & Parametro(txtCustoMedio.Text.Replace(",", ".")) & ") / 100 "
                Else
                    ' In the non-SQL percentage form the division by 100 happens in VB, and the
                    ' factor is embedded in quotes. So 10 becomes the culture's text for 0.1, and
                    ' nothing is added to Valores.
                    ws_opção = ws_opção & " estoque_customédio=estoque_customédio + (estoque_customédio * '" & txtCustoMedio.Text / 100 & "')"
                End If
            End If
        End If

        ' Same blank-to-zero and value-or-percentage scheme as average cost, applied to
        ' estoque_avista.
        If CheckPrecoAVista.Checked Then
            If Trim(txtPrecoAVista.Text) = "" Then
                txtPrecoAVista.Text = 0
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If CheckPorValor.Checked Then
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_avista=" & Parametro(Trim(txtPrecoAVista.Text.Replace(",", ".")))
                Else
                    ws_opção = ws_opção & " estoque_avista=" & Parametro(Trim(txtPrecoAVista.Text))
                End If
            Else
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_avista=estoque_avista + (estoque_avista * " & Parametro(Trim(txtPrecoAVista.Text.Replace(",", "."))) & ") / 100 "
                Else
                    ws_opção = ws_opção & " estoque_avista=estoque_avista + (estoque_avista * '" & txtPrecoAVista.Text / 100 & "')"
                End If
            End If
        End If

        If CheckPrecoPromocao.Checked Then
            If Trim(txtPrecoPromocao.Text) = "" Then
                txtPrecoPromocao.Text = 0
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If CheckPorValor.Checked Then
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_promocao=" & Parametro(Trim(txtPrecoPromocao.Text.Replace(",", ".")))
                Else
                    ws_opção = ws_opção & " estoque_promocao=" & Parametro(Trim(txtPrecoPromocao.Text))
                End If
            Else
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_promocao=estoque_promocao + (estoque_promocao * " & Parametro(Trim(txtPrecoPromocao.Text.Replace(",", "."))) & ") / 100 "
                Else
                    ws_opção = ws_opção & " estoque_promocao=estoque_promocao + (estoque_promocao * '" & txtPrecoPromocao.Text / 100 & "')"
                End If
            End If
        End If

        If CheckPrecoTabela.Checked Then
            If Trim(txtPrecoTabela.Text) = "" Then
                txtPrecoTabela.Text = 0
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If CheckPorValor.Checked Then
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_tabela=" & Parametro(Trim(txtPrecoTabela.Text.Replace(",", ".")))
                Else
                    ws_opção = ws_opção & " estoque_tabela=" & Parametro(Trim(txtPrecoTabela.Text))
                End If
            Else
                If TipoBcoDados = "SQL" Then
                    ' For table price, both branches of the percentage form bind the percentage
                    ' through Parametro and divide by 100 in SQL. Only the SQL branch swaps a
                    ' decimal comma for a point.
                    ws_opção = ws_opção & " estoque_tabela=estoque_tabela +  ( estoque_tabela * " & Parametro(Trim(txtPrecoTabela.Text.Replace(",", "."))) & ") / 100 "
                Else
                    ws_opção = ws_opção & " estoque_tabela=estoque_tabela +  ( estoque_tabela * " & Parametro(txtPrecoTabela.Text) & ") / 100 "
                End If
            End If
        End If

        If CheckPrecoSite.Checked Then
            If Trim(txtPrecoSite.Text) = "" Then
                txtPrecoSite.Text = 0
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If CheckPorValor.Checked Then
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " preçoSite=" & Parametro(Trim(txtPrecoSite.Text.Replace(",", ".")))
                Else
                    ws_opção = ws_opção & " preçosite=" & Parametro(Trim(txtPrecoSite.Text))
                End If
            Else
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " preçoSite=preçoSite + (preçoSite * " & Parametro(Trim(txtPrecoSite.Text.Replace(",", "."))) & ") / 100 "
                Else
                    ws_opção = ws_opção & " preçoSite=preçoSite + (preçoSite * '" & txtPrecoSite.Text / 100 & "')"
                End If
            End If
        End If

        ' The wholesale price box feeds estoque_desconto and the wholesale quantity box below
        ' feeds estoque_ultqte. Both follow the same CheckPorValor choice between value and
        ' percentage.
        If ChkPrecoAtacado.Checked Then
            If Trim(TxtPrecoAtacado.Text) = "" Then
                TxtPrecoAtacado.Text = 0
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If CheckPorValor.Checked Then
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_desconto=" & Parametro(Trim(TxtPrecoAtacado.Text.Replace(",", ".")))
                Else
                    ws_opção = ws_opção & " estoque_desconto=" & Parametro(Trim(TxtPrecoAtacado.Text))
                End If
            Else
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_desconto=estoque_desconto + (estoque_desconto * " & Parametro(TxtPrecoAtacado.Text.Replace(",", ".")) & ") / 100 "
                Else
                    ws_opção = ws_opção & " estoque_desconto=estoque_desconto + (estoque_desconto * '" & TxtPrecoAtacado.Text / 100 & "')"
                End If
            End If
        End If

        If CheckQteAtacado.Checked Then
            If Trim(TxtQtdeAtacado.Text) = "" Then
                TxtQtdeAtacado.Text = 0
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If CheckPorValor.Checked Then
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_ultqte=" & Parametro(Trim(TxtQtdeAtacado.Text.Replace(",", ".")))
                Else
                    ws_opção = ws_opção & " estoque_ultqte=" & Parametro(Trim(TxtQtdeAtacado.Text))
                End If
            Else
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " estoque_ultqte=estoque_ultqte + (estoque_ultqte * " & Parametro(TxtQtdeAtacado.Text.Replace(",", ".")) & ") / 100 "
                Else
                    ws_opção = ws_opção & " estoque_ultqte=estoque_ultqte + (estoque_ultqte * '" & TxtQtdeAtacado.Text / 100 & "')"
                End If
            End If
        End If

        If ChkPacote.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção & " pacote=" & Parametro(Trim(TxtPacote.Text))
        End If

        ' ProdutoInativo turns the status update on and chkInativo picks the value: checked writes
        ' '1', unchecked writes '0', both as literals.
        If ProdutoInativo.Checked Then
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            If chkInativo.Checked Then
                ws_opção = ws_opção + " estoque_ativo='1'"
            Else
                ws_opção = ws_opção + " estoque_ativo='0'"
            End If
        End If

        ' A blank CST stops the click before anything is written. The text is bound untrimmed.
        If chkIBSCBS_CST.Checked Then
            If txtIBSCBS_CST.Text = "" Then
                MsgBox("Atenção! informar IBS_CST", vbCritical)
                Exit Sub
            End If

            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção + " IBS_CST=" & Parametro(txtIBSCBS_CST.Text) & " "
        End If

        If chkIBSCBS_cClassTrib.Checked Then
            If txtIBSCBS_cClassTrib.Text = "" Then
                MsgBox("Atenção! informar cClassTrib", vbCritical)
                Exit Sub
            End If
            ' The first three characters of cClassTrib must equal the CST box. For example, CST
            ' 000 with cClassTrib 000001 passes, while 200001 stops the click. The comparison uses
            ' the CST box even when its own option is unchecked.
            If Mid(txtIBSCBS_cClassTrib.Text, 1, 3) <> txtIBSCBS_CST.Text Then
                MsgBox("Atenção! CST não é compatível com cClass Informada.", vbInformation)
                Exit Sub
            End If

            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção + " IBS_cClassTrib=" & Parametro(txtIBSCBS_cClassTrib.Text) & " "
        End If

        ' The IBS and CBS rate checks are the same on both database types. On SQL each text passes
        ' through TrocaPontoVirgula before being bound; the other branch binds the text as typed.
        If TipoBcoDados = "SQL" Then
            If ChkIBSAliquota.Checked Then
                If txtIBSAliquota.Text = "" Then
                    MsgBox("Atenção! informar Aliquota IBS", vbCritical)
                    Exit Sub
                End If
                If Trim(ws_opção) <> "" Then
                    ws_opção = ws_opção & ","
                End If
                ws_opção = ws_opção + " IBS_aliqIBS=" & Parametro(TrocaPontoVirgula(txtIBSAliquota.Text)) & " "
            End If

            If chkCBSAliquota.Checked Then
                If txtCBSAliquota.Text = "" Then
                    MsgBox("Atenção! informar Aliquota CBS", vbCritical)
                    Exit Sub
                End If
                If Trim(ws_opção) <> "" Then
                    ws_opção = ws_opção & ","
                End If
                ws_opção = ws_opção + " IBS_aliqCBS=" & Parametro(TrocaPontoVirgula(txtCBSAliquota.Text)) & " "
            End If

        Else
            If ChkIBSAliquota.Checked Then
                If txtIBSAliquota.Text = "" Then
                    MsgBox("Atenção! informar Aliquota IBS", vbInformation)
                    Exit Sub
                End If
                If Trim(ws_opção) <> "" Then
                    ws_opção = ws_opção & ","
                End If
                ws_opção = ws_opção + " IBS_aliqIBS=" & Parametro(txtIBSAliquota.Text) & " "
            End If

            If chkCBSAliquota.Checked Then
                If txtCBSAliquota.Text = "" Then
                    MsgBox("Atenção! informar Aliquota CBS", vbInformation)
                    Exit Sub
                End If
                If Trim(ws_opção) <> "" Then
                    ws_opção = ws_opção & ","
                End If
                ws_opção = ws_opção + " IBS_aliqCBS=" & Parametro(txtCBSAliquota.Text) & " "
            End If
        End If


        ' A blank C Benef stops the click. The value is trimmed before binding.
        If CheckCBenef.Checked Then
            If txtCBenef.Text = "" Then
                MsgBox("Atenção! informar C Benef", vbCritical)
                Exit Sub
            End If
            If Trim(ws_opção) <> "" Then
                ws_opção = ws_opção & ","
            End If
            ws_opção = ws_opção + " CBenef=" & Parametro(txtCBenef.Text.Trim) & " "
        End If

        'gerar codigo de barras
        If CheckGerarCodBarras.Checked Then
            ' Barcode generation opens its own connection and returns after the loop, so none of
            ' the options built above are written in this mode.
            Conexao = New OleDb.OleDbConnection(ConnectionString)
            If Conexao.State = ConnectionState.Closed Then
                Conexao.Open()
            End If
            ' Rows are read until the first row whose first cell is Nothing or blank. The loop
            ' ends there, so rows after a blank code are not processed either.
            For i = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(0).Value Is Nothing Then Exit For
                If Trim(DataGridView1.Rows(i).Cells(0).Value.ToString) = "" Then Exit For
                ' The barcode is "2" followed by the product code padded with zeros to 11
                ' characters; code 123 gives 200000000123. PadLeft does not shorten longer codes,
                ' and only the first 12 characters enter the check digit.
                Codigo = "2" + Trim(DataGridView1.Rows(i).Cells(0).Value.ToString).PadLeft(11, "0"c)

                ' Digits at odd positions count once and those at even positions three times, the
                ' EAN-13 weighting. Each Mid result is converted implicitly to a number, so the
                ' first 12 characters must be digits. For 200000000123 the sum is 2 + 1*3 + 2 +
                ' 3*3 = 16.
                Soma = Mid(Codigo, 1, 1) * 1
                Soma = Mid(Codigo, 2, 1) * 3 + Soma
                Soma = Mid(Codigo, 3, 1) * 1 + Soma
                Soma = Mid(Codigo, 4, 1) * 3 + Soma
                Soma = Mid(Codigo, 5, 1) * 1 + Soma
                Soma = Mid(Codigo, 6, 1) * 3 + Soma
                Soma = Mid(Codigo, 7, 1) * 1 + Soma
                Soma = Mid(Codigo, 8, 1) * 3 + Soma
                Soma = Mid(Codigo, 9, 1) * 1 + Soma
                Soma = Mid(Codigo, 10, 1) * 3 + Soma
                Soma = Mid(Codigo, 11, 1) * 1 + Soma
                Soma = Mid(Codigo, 12, 1) * 3 + Soma
                ' The sum is at most 6*9 + 6*27 = 216, so stepping down from 300 by ten always
                ' reaches the smallest multiple of ten not below the sum. The difference is the
                ' check digit. For 16: 30 - 16 = 14 is too big, so 20 - 16 = 4 is kept. A
                ' difference of exactly 10 means the sum is already a multiple of ten and gives 0.
                MultiploDeDez = 300
                Do
                    Digito = MultiploDeDez - Soma
                    If Digito = 10 Then
                        Digito = 0
                        Exit Do
                    ElseIf Digito < 10 Then
                        Exit Do
                    Else
                        MultiploDeDez = MultiploDeDez - 10
                    End If
                Loop While MultiploDeDez >= 10

                ' Str puts a leading space before a non-negative number and Trim removes it, so
                ' 200000000123 becomes 2000000001234.
                Codigo = Codigo + Trim(Str(Digito))
                Try
                    ' Only products whose barcode is empty are filled, so existing barcodes are
                    ' kept and Gerados counts only newly written ones. A failing row is reported
                    ' and the loop goes on with the next row.
                    MySql = " update produtos set estoque_codbarras=? where estoque_codigo=? and estoque_codbarras='' "
                    cmd = New OleDbCommand(MySql, Conexao)
                    cmd.Parameters.AddWithValue("@codbarras", Codigo)
                    cmd.Parameters.AddWithValue("@codigo", DataGridView1.Rows(i).Cells(0).Value.ToString)
                    Registros = cmd.ExecuteNonQuery
                    Gerados += Registros
                Catch ex As Exception
                    MsgBox("Erro durante atualização do código de barras do produto: " & DataGridView1.Rows(i).Cells(0).Value.ToString & " " & Err.Description)
                End Try
            Next
            Conexao.Close()
            MsgBox("Foram gerados " & Gerados & " código de barras.", vbInformation)
            Exit Sub
        End If

        'verificar codigos de barras
        If CheckVerificarCodBarras.Checked Then
            ' Msg collects one line per barcode that fails. Empty barcodes are skipped. Barcodes
            ' longer than 12 characters are listed when Ean13 returns False, and shorter ones are
            ' always listed. The report file is written even when Msg stays empty.
            Msg = ""
            Cursor = Cursors.WaitCursor
            For i = 0 To DataGridView1.Rows.Count - 1 'Verificar correspondencia do código de barras
                If Trim(DataGridView1.Rows(i).Cells("estoque_codBarras").Value.ToString) = "" Then 'Pular registros sem códigos de barras
                    Continue For
                End If
                If Len(DataGridView1.Rows(i).Cells("estoque_codBarras").Value.ToString) > 12 Then
                    If Not Ean13(Trim(DataGridView1.Rows(i).Cells("estoque_codBarras").Value.ToString)) Then
                        Msg = Msg & " Código de Barras do produto: " + DataGridView1.Rows(i).Cells("código").Value.ToString + ", Não Confere: " + DataGridView1.Rows(i).Cells("estoque_codBarras").Value.ToString & vbCrLf
                    End If
                Else
                    Msg = Msg & " Código de Barras do produto: " + DataGridView1.Rows(i).Cells("código").Value.ToString + ", Não Confere: " + DataGridView1.Rows(i).Cells("estoque_codBarras").Value.ToString & vbCrLf
                End If
            Next
            ' The report goes into an arquivos folder under App_Path, created on first use. The
            ' file name carries today's date with slashes replaced by dashes, which a file name
            ' cannot contain. The StreamWriter overwrites, so a second check on the same day
            ' replaces the first report.
            If System.IO.Directory.Exists(App_Path() + "\arquivos") = False Then
                System.IO.Directory.CreateDirectory(App_Path() + "\arquivos")
            End If
            Dim Arquivo As String
            Arquivo = App_Path() + "\arquivos\" & "CodBarras-Inconsistências-" & Replace(Today, "/", "-") & ".txt"
            Dim objWriter As System.IO.StreamWriter
            objWriter = New System.IO.StreamWriter(Arquivo)
            objWriter.Write(Msg)
            objWriter.Flush()
            objWriter.Close()
            Cursor = Cursors.Default
            Process.Start(Arquivo)
            Exit Sub
        End If

        'Excluir produtos Sem Venda.
        'estabelecer rotina de excluir produtos sem movimento
        If CheckNaoCompram.Checked And CheckExcluirProdutos.Checked Then
            ' Only calendar years are compared, so any last-sale date in the year three years
            ' before the current one passes, whatever its month. A later year cancels the
            ' deletion.
            If Year(Today) - Year(DataUltimaVenda.Value) < 3 Then 'seguranca
                MsgBox("Atenção! Verificar data da última venda menor de 2 anos.", vbCritical)
                MsgBox("Operação cancelada.", vbInformation)
                Exit Sub
            End If

            ' The date condition is appended to ws_opção with a leading "and", using quotes on SQL
            ' and # delimiters otherwise.
            If CheckNaoCompram.Checked = True Then
                If TipoBcoDados = "SQL" Then
                    ws_opção = ws_opção & " and estoque_ultvenda < '" & DataUltimaVenda.Value & "' "
                Else
                    ws_opção = ws_opção & " and estoque_ultvenda < #" & DataUltimaVenda.Value & "# "
                End If
            End If

            ' Label1's text is placed in the confirmation so the user sees what will be removed.
            ' Answering No unchecks both boxes.
            If MsgBox("Atenção! esta opção excluirá " & Label1.Text & ", confirma ?", vbQuestion + vbYesNo) = vbNo Then
                CheckNaoCompram.Checked = False
                CheckExcluirProdutos.Checked = False
                Exit Sub
            End If
            ' The master password is asked only after the confirmation. Deletion then runs in
            ' ExcluirProdutosSemVenda, and the click returns before the batch update below is
            ' built.
            FrmSenhaMaster.ShowDialog()
            If senhadesconto = False Then
                MsgBox("Usuário não autorizado.", vbInformation)
                FrmSenhaMaster.Close()
                CheckNaoCompram.Checked = False
                CheckExcluirProdutos.Checked = False
                Exit Sub
            End If
            If Trim(ws_opção) = "" Then
                MsgBox("Nenhuma das opções Foram Selecionadas.", vbInformation, "Garmevio")
                Exit Sub
            End If
            'log excluir
            MeuLog.log(String.Format(Now & " - excluir produtos e vendas até: " & DataUltimaVenda.Value & " - " & Trim(NomeDoUsuário).PadRight(20) & " - " & Empresas.NomeDaEmpresa), PastaSistema & "LOGProdutos.dat")

            'excluir produtos e vendas sem movimento
            ExcluirProdutosSemVenda()

            'fim rotina de exclusao
            MsgBox("Operação concluída.", vbInformation)
            Exit Sub
        End If

        ' Reached only when no special mode returned earlier. With no option checked there is
        ' nothing to set, so no statement is built.
        If Trim(ws_opção) = "" Then
            MsgBox("Nenhuma das opções Foram Selecionadas.", vbInformation, "Garmevio")
            Exit Sub
        End If

        ' The registration-date column is set to today ahead of the options, so every batch update
        ' also stamps it. SQL takes the date in quotes, the other database in # delimiters, and
        ' ws_filtro is appended after the options.
        If TipoBcoDados = "SQL" Then
            MySql = " update produtos set estoque_cadastro='" & ConverteDataSQL(Today) & "'," & ws_opção & ws_filtro
        Else
            MySql = " update produtos set estoque_cadastro=#" & ConverteDataSQL(Today) & "#," & ws_opção & ws_filtro
        End If

        ' When the AtualizarLojas setting reads S, the statement and its values go to
        ' CatalogoProdutos.AtualizarFilial_Lote. A stock reset is the exception and runs only on
        ' the local connection.
        If Fu_le_Meuini("Produtos", "AtualizarLojas", 3).Trim.ToUpper = "S" Then

            If CheckZerarEstoque.Checked Then
                Conexao = New OleDb.OleDbConnection(ConnectionString)
                cmd = New OleDb.OleDbCommand(MySql, Conexao)
                ' OleDb binds parameters by position, so every value can carry the same @valor
                ' name. What matters is that Valores is in the same order as the ? marks in MySql.
                For Each v In Valores : cmd.Parameters.AddWithValue("@valor", v) : Next
                cmd.Connection.Open()
                Registros = cmd.ExecuteNonQuery
                Conexao.Close()
            Else
                'atualizar garmevio central
                CatalogoProdutos.AtualizarFilial_Lote(MySql, Valores.ToArray)
            End If
        Else
            ' Without the setting, the statement and its values run on a new local connection that
            ' is closed right after.
            Conexao = New OleDb.OleDbConnection(ConnectionString)
            cmd = New OleDb.OleDbCommand(MySql, Conexao)
            For Each v In Valores : cmd.Parameters.AddWithValue("@valor", v) : Next
            cmd.Connection.Open()
            Registros = cmd.ExecuteNonQuery
            Conexao.Close()
        End If

        ' Registros is the affected-row count from the local ExecuteNonQuery when the update ran
        ' here. The log line below writes the fragments, then Valores joined with "; ", then the
        ' filter.
        MsgBox("Operação Concluída: " & Registros & " Processados.", vbInformation, "Garmevio")

        'log alteraçao
        MeuLog.log(String.Format(Now & " - Alteracao Produtos em lote - " & Trim(NomeDoUsuário).PadRight(20) & " - " & Empresas.NomeDaEmpresa & " " & ws_opção & " (" & String.Join("; ", Valores) & ") " & ws_filtro), PastaSistema & "LOGProdutos.dat")

    End Sub

    ''' <summary>Os valores dos ? de ws_opção, na ordem em que aparecem.</summary>
    Private ReadOnly Valores As New List(Of Object)

    ''' <summary>Guarda Valor para o próximo ? de ws_opção e devolve o "?".</summary>
    Private Function Parametro(ByVal Valor As Object) As String
        ' Parametro must be called in the same order as the fragments are concatenated, because
        ' list order is the only link between a value and its ? mark.
        Valores.Add(Valor)
        Return "?"
    End Function
End Class

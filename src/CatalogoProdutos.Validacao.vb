' Validates and normalizes the product catalog form's fields before saving, fills blank fields
' with defaults and reports problems in message boxes. ValidarDados resets ws_erro to 0 and sets
' it to 1 only on blocking failures, each of which focuses the offending control and leaves the
' method at once; other checks only warn and continue. Settings returned by Fu_le_Meuini switch
' the tax-reform block and the reference check on or off, and supply default tax codes for new
' products. Later checks read values written by earlier defaults, so the order of steps matters.
Imports Reports.Utils.Excel

Imports Produtos.Model

Partial Public Class CatalogoProdutos
  Inherits System.Windows.Forms.Form
  Private Sub ValidarDados()
    ws_erro = 0
    ' The IBS/CBS block runs only when the Produtos/ReformaTributaria setting trims and
    ' upper-cases to "S"; otherwise none of these fields are touched.
    If Fu_le_Meuini("Produtos", "ReformaTributaria", 3).Trim.ToUpper = "S" Then
      If txt_IBS_cClassTrib.Text.Trim = "" Then txt_IBS_cClassTrib.Text = "000001" ' nenhuma classificacao
      If combo_IBS_CST.Text.Trim = "" Then combo_IBS_CST.Text = "000" ' tributacao regular
      ' Blanks are defaulted first, so the length checks fail only on typed text of the wrong
      ' size, e.g. "00001" has 5 characters and is rejected.
      If txt_IBS_cClassTrib.Text.Length <> 6 Then
        MsgBox("Atenção! verificar IBS_cClassTrib, deve conter 6 digitos.", vbCritical + vbOKOnly)
        txt_IBS_cClassTrib.Focus()
        ws_erro = 1
        Exit Sub
      End If
      If combo_IBS_CST.Text.Length <> 3 Then
        MsgBox("Atenção! verificar IBS_CST, deve conter 3 digitos.", vbCritical + vbOKOnly)
        combo_IBS_CST.Focus()
        ws_erro = 1
        Exit Sub
      End If
      ' A blank or zero rate is replaced with the default text, so a user-entered 0 does not
      ' survive this step.
      If txtAliqIBS.Text.Trim = "" OrElse CDbl(txtAliqIBS.Text) = 0 Then txtAliqIBS.Text = "0,10" ' aliq IBS
      If txtAliqCBS.Text.Trim = "" OrElse CDbl(txtAliqCBS.Text) = 0 Then txtAliqCBS.Text = "0,90" ' aliq CBS

      ' The CST must equal the first three characters of cClassTrib; with both defaults, "000"
      ' matches "000001". A mismatch only warns and leaves ws_erro at 0.
      If Trim(combo_IBS_CST.Text) <> Mid(txt_IBS_cClassTrib.Text, 1, 3) Then
        MsgBox("Atenção CST " & combo_IBS_CST.Text & " não é compatível com cClassTrib " & txt_IBS_cClassTrib.Text & ", verificar.", vbCritical + vbOKOnly)
      End If
    End If

    If txtCodigo.Text.Length > 5 Then
      MsgBox("Tamanho máximo do código do produto são 5 dígitos e apenas números.", vbInformation + vbOKOnly)
      txtCodigo.Focus()
      ws_erro = 1
      Exit Sub
    Else
      ' When PermitirReferencia is "S", the empty branch skips the reference check entirely.
      If Fu_le_Meuini("produtos", "PermitirReferencia", 3).Trim.ToUpper = "S" Then

      Else
        ' ======================== Validação de referência
        If txtReferencia.Text.Trim.Length < 6 And IsNumeric(Mid(txtReferencia.Text.Trim, 1, 1)) = True Then
          ' A reference under 6 characters that starts with a digit is looked up as a product
          ' code. If that product exists and is not the one being edited, the reference is
          ' rejected. For example, reference "123" on product "45" is blocked when product 123
          ' exists.
          Produtos = oProdutos.ConsultarProdutoPorCódigo(txtReferencia.Text.Trim)
          If Produtos IsNot Nothing Then
            If Produtos.estoque_codigo <> txtCodigo.Text.Trim Then
              MsgBox("Referência inválida, já existe código de produto com esta referência: " & Produtos.estoque_codigo & " " & Produtos.estoque_descrição, vbInformation + vbOKOnly)
              txtReferencia.Focus()
              ws_erro = 1
              Exit Sub
            End If
          End If
        End If
      End If
    End If

    If txtSKU.Text.Trim = "" Then
      txtSKU.Text = txtCodigo.Text.Trim
    End If
    ' ======================== Validação do Tributo IBPT
    If Tributo.Text.Trim = "" Then
      ' Blank IBPT fields become 0 here, so the zero test below catches both blank and zero
      ' values.
      Tributo.Text = 0
    End If
    If TributoST.Text.Trim = "" Then
      TributoST.Text = 0
    End If
    If txtPreçoSite.Text.Trim = "" Then
      txtPreçoSite.Text = 0
    End If
    ' If either tax value is "0", the save is blocked and focus moves to ValidaNcm.
    If Tributo.Text = "0" Or TributoST.Text = "0" Then
      MsgBox("Atenção! validar NCM para cálculo do Imposto IBPT.", vbCritical + vbOKOnly)
      ValidaNcm.Focus()
      ws_erro = 1
      Exit Sub
    End If
    ' A non-empty CEST shorter than 7 characters stops here. All remaining checks and defaults sit
    ' in the Else branch, so they run only when CEST passes.
    If txtCest.Text.Trim <> "" And txtCest.Text.Length < 7 Then
      MsgBox("Atenção! verificar código CEST, deve conter 7 digitos.", vbCritical + vbOKOnly)
      txtCest.Focus()
      ws_erro = 1
      Exit Sub
    Else
      ' A value over 100 only warns.
      If TipoBcoDados = "SQL" Then
        If CDbl(Tributo.Text) > 100 Or CDbl(TributoST.Text) > 100 Then

          MsgBox("Atenção! Verificar valores do Imposto IBPT.", vbCritical + vbOKOnly)
        End If
      Else
        If CDbl(Tributo.Text) > CDbl("100,00") Or CDbl(TributoST.Text) > CDbl("100,00") Then

          MsgBox("Atenção! Verificar valores do Imposto IBPT.", vbCritical + vbOKOnly)
        End If
      End If

      If Trim(txtAtacado.Text) = "" Then
        txtAtacado.Text = 0
      End If
      ' A wholesale price above zero with no minimum quantity only warns.
      If CDbl(txtAtacado.Text) > 0.0 Then
        If Trim(txtQteMin.Text) = "" Then
          MsgBox("Atenção! Quantidade Para Venda Atacado Inválida, Favor Verificar.", vbInformation + vbOKOnly)
        End If
      End If
      If Trim(Tributo.Text) = "" Then
        Tributo.Text = 0
      End If
      ' ======================== Tributos
      If Trim(TributoST.Text) = "" Then
        TributoST.Text = 0
      End If
      If Trim(txtPeso.Text) = "" Then
        txtPeso.Text = 0
      End If
      If Trim(TxtCubagem.Text) = "" Then
        TxtCubagem.Text = 0
      End If
      If Trim(txtICMSCompra.Text) = "" Then
        txtICMSCompra.Text = 0
      End If
      If Trim(txtCustoCompra.Text) = "" Then
        txtCustoCompra.Text = 0
      End If
      If Trim(txtÚltimoCusto.Text) = "" Then
        txtÚltimoCusto.Text = 0
      End If
      ' / ================ Busca TRIBUTAÇÃO Padrão
      If ws_opção = "Incluir" Then
        If txtOrigem.Text.Trim = "" Or txtSit2.Text.Trim = "" Then
          If Fu_le_Meuini("produtos", "CSTPadrao", 5).Trim <> "" Then
            ' CSTPadrao supplies origin and CST together. The first character is the origin and
            ' the next three are the CST, so "0102" gives origin "0" and CST "102".
            txtOrigem.Text = Mid(Fu_le_Meuini("produtos", "CSTPadrao", 5).Trim, 1, 1)
            txtSit2.Text = Mid(Fu_le_Meuini("produtos", "CSTPadrao", 5).Trim, 2, 3)
          End If
        End If
        If txtCstPis.Text.Trim = "" Then
          If Fu_le_Meuini("produtos", "CsTPISPADRAO", 5).Trim <> "" Then
            txtCstPis.Text = Fu_le_Meuini("produtos", "CsTPISPADRAO", 5).Trim
          End If
        End If
        If txtCstCofins.Text.Trim = "" Then
          If Fu_le_Meuini("produtos", "CsTcofinsPADRAO", 5).Trim <> "" Then
            txtCstCofins.Text = Fu_le_Meuini("produtos", "CsTcofinsPADRAO", 5).Trim
          End If
        End If
        If txtCSTIPI.Text.Trim = "" Then
          If Fu_le_Meuini("produtos", "CsTIPIPADRAO", 5).Trim <> "" Then
            txtCSTIPI.Text = Fu_le_Meuini("produtos", "CsTIPIPADRAO", 5).Trim
          End If
        End If
      End If


      ' A missing origin, CST or NCM only warns. A blank NCM also skips the length check below.
      If Trim(txtOrigem.Text) = "" Then
        MsgBox("Favor Preencher Origem do Produto.", vbCritical + vbOKOnly)

      End If
      If Trim(txtSit2.Text) = "" Then
        MsgBox("Favor Preencher CST do Produto.", vbCritical + vbOKOnly)
      End If
      If Trim(txtNCM.Text) = "" Then
        MsgBox("Favor Preencher NCM do Produto.", vbCritical + vbOKOnly)
      End If
      If txtNCM.Text.Trim <> "" Then
        ' Dots are removed before the length check, so "8471.30.12" becomes "84713012" and passes.
        txtNCM.Text = Replace(txtNCM.Text, ".", "")
        If txtNCM.Text.Trim.Length < 8 Then
          MsgBox("Verificar NCM, tamanho de 8 números.", vbCritical + vbOKOnly)
          txtNCM.Focus()
          ws_erro = 1
          Exit Sub
        End If
      End If
      ' A CEST of "0" is cleared, so it counts as no CEST.
      If txtCest.Text.Trim = "0" Then
        txtCest.Text = ""
      End If
      If txtCest.Text.Trim <> "" Then
        ' Dots are removed first, e.g. "01.001.00" becomes "0100100" with 7 characters.
        txtCest.Text = Replace(txtCest.Text, ".", "")
        If txtCest.Text.Trim.Length < 7 Then
          MsgBox("Verificar CEST, tamanho de 7 números, operação cancelada.", vbCritical + vbOKOnly)
          txtCest.Focus()
          ws_erro = 1
          Exit Sub
        End If
      End If
      If Trim(txtComprar.Text) = "" Then
        txtComprar.Text = 0
      End If
      If txtUnidade.Text.Trim = "" Then
        txtUnidade.Text = "UN"
      End If
      ' ======================== Validação para tributação
      If Empresas.Regime = "3" Then
        Dim CSTs As String = "00,10,20,30,40,41,50,51,60,70,90" ' CST - Lucro Presumido
        If CSTs.IndexOf(Mid(txtSit2.Text, 1, 2)) = -1 Then
          MsgBox("Código de CST Inválido, Verificar: " & Mid(txtSit2.Text, 1, 3) & vbCrLf & " Códigos Válidos: " & CSTs, vbOKOnly)
        End If
      Else
        Dim CSOSNs As String = "101,102,103,201,202,203,300,400,500,900" ' CSOSN - Simples Nacional
        If CSOSNs.IndexOf(Mid(txtSit2.Text, 1, 3)) = -1 Then
          MsgBox("Código de CST Inválido, Verificar: " & Mid(txtSit2.Text, 1, 3) & vbCrLf & " Códigos Válidos: " & CSOSNs, vbOKOnly)
        End If
      End If
      ' Código de barras
      If txtCodBarras.Text.Trim.Length > 0 And txtCodBarras.Text.Trim.Length < 12 Then
        MsgBox("Atenção! Verificar Tamanho do código de barras.", vbCritical + vbOKOnly)
      End If
      If TxtAltura.Text.Trim = "" Then
        TxtAltura.Text = 0
      End If
      If TxtLargura.Text.Trim = "" Then
        TxtLargura.Text = 0
      End If
      If TxtComprimento.Text.Trim = "" Then
        TxtComprimento.Text = 0
      End If
      If txtCustoMedio.Text.Trim = "" Then
        ' Price, rate and percentage fields and the minimum sale quantity default to "0,00".
        ' Other quantities and dimensions default to 0.
        txtCustoMedio.Text = "0,00"
      End If
      If txtAVista.Text.Trim = "" Then
        txtAVista.Text = "0,00"
      End If
      If txtTabela.Text.Trim = "" Then
        txtTabela.Text = "0,00"
      End If
      If txtPromocao.Text.Trim = "" Then
        txtPromocao.Text = "0,00"
      End If
      If txtAtacado.Text.Trim = "" Then
        txtAtacado.Text = "0,00"
      End If
      If txtQteMin.Text.Trim = "" Then
        txtQteMin.Text = "0,00"
      End If
      If txtDescMaximo.Text.Trim = "" Then
        txtDescMaximo.Text = "0,00"
      End If
      If txtLucroIVA.Text.Trim = "" Then
        txtLucroIVA.Text = "0,00"
      End If
      If txtSubstTributaria.Text.Trim = "" Then
        txtSubstTributaria.Text = "0,00"
      End If
      If txtICMS.Text.Trim = "" Then
        txtICMS.Text = "0,00"
      End If
      If TxtBaseCalculo.Text.Trim = "" Then
        TxtBaseCalculo.Text = "0,00"
      End If
      If txtBarrasCaixaQtde.Text.Trim = "" Then
        txtBarrasCaixaQtde.Text = 0
      End If
      ' None of the defaults in this final run set ws_erro, so reaching the end leaves it at 0.
      If txtMinimo.Text.Trim = "" Then
        txtMinimo.Text = 0
      End If
    End If
  End Sub
End Class

Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

    Private Sub Copiar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Copiar.Click
        ' Sem código, Salvar (ou F10) inclui o produto da tela com o próximo código.
        txtCodigo.Text = ""
        ' Marks the pending operation as insert, and the other fields keep the loaded product's
        ' values for the copy.
        ws_opção = "Incluir"
    End Sub

    ''' <summary>
    ''' Three buttons share this picker, which opens in the figuras folder under the application
    ''' path.
    ''' </summary>
    Private Sub LocalizarFigura_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LocalizarFigura.Click, Button8.Click, Button9.Click
        OpenFileDialog1.InitialDirectory = App_Path() & "figuras"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Only the file name is kept, and CamposText rebuilds the image path from the figuras
            ' folder, so a file picked elsewhere shows now but will not load later.
            txtFigura.Text = IO.Path.GetFileName(OpenFileDialog1.FileName)
            PictureBox1.ImageLocation = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        VerificarPedidosEmAberto(txtCodigo.Text.Trim)
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        VerificarPedidosGalpão(txtCodigo.Text.Trim)
    End Sub

    ''' <summary>Com CalculaMargem "S" as margens seguem os preços e o custo médio, como em CamposText.</summary>
    Private Sub Preços_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtAVista.TextChanged, txtTabela.TextChanged, txtPromocao.TextChanged, txtPreçoSite.TextChanged, txtCustoMedio.TextChanged
        ' The setting must trim to exactly uppercase "S", and any other value leaves the margins
        ' as they are.
        If Trim(Fu_le_Meuini("produtos", "CalculaMargem", 3)) <> "S" Then Exit Sub
        ' All four margins are recomputed because a cost change affects each of them.
        CalcularMargem(txtAVista, txtMargemAVista)
        CalcularMargem(txtTabela, txtMargemTabela)
        CalcularMargem(txtPromocao, txtMargemPromocao)
        CalcularMargem(txtPreçoSite, txtMargemPreçoSite)
    End Sub

    Private Sub CalcularMargem(ByVal Preço As TextBox, ByVal Margem As TextBox)
        ' A blank or non-numeric price or cost, as while typing, leaves the margin untouched.
        If Not IsNumeric(Preço.Text) Or Not IsNumeric(txtCustoMedio.Text) Then Exit Sub
        ' For example, price 120 and cost 80 give 120*100/80-100 = 50.00, and a price or cost of
        ' zero or less gives 0. Margin fields are not in this handler's list, so writing them does
        ' not trigger it again.
        If CDbl(Preço.Text) > 0 And CDbl(txtCustoMedio.Text) > 0 Then Margem.Text = FormatNumber(CDbl(Preço.Text) * 100 / CDbl(txtCustoMedio.Text) - 100, 2) Else Margem.Text = 0
    End Sub

    Private Sub Campos_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ComboTipoValidade.KeyPress, Tributo.KeyPress, TributoST.KeyPress,
            TxtBaseCalculo.KeyPress, TxtCfop.KeyPress, TxtCombustível.KeyPress, TxtCubagem.KeyPress, TxtDescANP.KeyPress, TxtDiasValidade.KeyPress,
            TxtTempoReposição.KeyPress, txtAVista.KeyPress, txtAtacado.KeyPress, txtBaixarEstoque.KeyPress, txtClassFiscal.KeyPress, txtCodBarras.KeyPress,
            txtComissao.KeyPress, txtComplemento.KeyPress, txtCustoMedio.KeyPress, txtCódigoSite.KeyPress, txtDescricao.KeyPress, txtFigura.KeyPress,
            txtICMS.KeyPress, txtLinha.KeyPress, txtLocalizacao.KeyPress, txtLucroIVA.KeyPress, txtMarca.KeyPress, txtMargemAVista.KeyPress,
            txtMargemPreçoSite.KeyPress, txtMargemPromocao.KeyPress, txtMargemTabela.KeyPress, txtMinimo.KeyPress, txtMoeda.KeyPress, txtNCM.KeyPress,
            txtOrigem.KeyPress, txtPacote.KeyPress, txtPeso.KeyPress, txtPreçoSite.KeyPress, txtPromocao.KeyPress, txtQteMin.KeyPress, txtReduzida.KeyPress,
            txtReferencia.KeyPress, txtSKU.KeyPress, txtSetor.KeyPress, txtSit2.KeyPress, txtSubstTributaria.KeyPress, txtTabela.KeyPress, txtTipo.KeyPress,
            txtUnidade.KeyPress, txtÚltimoCusto.KeyPress
        ' Enter passa ao campo seguinte.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            ' Swallows the Enter character so the field does not receive it.
            e.Handled = True
            ' Moves forward to the next tab stop, searching nested controls and wrapping around
            ' after the last one.
            SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    Private Sub Campos_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ComboCCusto.KeyDown, txtBarrasCaixa.KeyDown
        ' Here the move happens on key-down, and the key is not marked handled.
        If e.KeyCode = Keys.Enter Then SelectNextControl(sender, True, True, True, True)
    End Sub

End Class

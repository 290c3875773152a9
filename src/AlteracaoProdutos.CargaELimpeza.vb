' Sets up and resets a product alteration form whose inputs pair text boxes and combos with check
' boxes. On load it fetches the company record and fills two sets of combos from lookup tables
' through EncheCombo, then applies the default modes and focuses the first code field. The clear
' button restores those same defaults by hand, so Load and the clear handler must be kept in step.
' EncheCombo replaces the shared Conexao and cmd fields on every call.
Imports System.Data.OleDb

Partial Public Class AlteracaoProdutos
    Inherits System.Windows.Forms.Form

    Private Sub btsair_Click(sender As Object, e As EventArgs) Handles btSair.Click
        Me.Close()
    End Sub

    Private Sub btlimpartela_Click(sender As Object, e As EventArgs) Handles btLimpar.Click
        ' Every text input and check box is reset here, including the margin, benefit code and
        ' IBS/CBS fields, so a new input added to the form needs a line in this list too.
        txtCodigo1.Text = ""
        txtCodigo2.Text = ""
        txtReferencia1.Text = ""
        txtReferencia2.Text = ""
        txtEstoqueMinimo.Text = ""
        txtICMS.Text = ""
        txtClassFiscal.Text = ""
        txtUnidade.Text = ""
        txtMoeda.Text = ""
        txtSitTrib.Text = ""
        txtIVA.Text = ""
        txtCodSitTrib.Text = ""
        txtClassFiscalNfe.Text = ""
        txtCustoMedio.Text = ""
        txtPrecoAVista.Text = ""
        txtPrecoTabela.Text = ""
        txtPrecoPromocao.Text = ""
        txtLinha.Text = ""
        txtSetor.Text = ""
        txtMarca.Text = ""
        TxtPrecoAtacado.Text = ""
        TxtQtdeAtacado.Text = ""
        CheckClassFiscal.Checked = False
        CheckClassFiscalNfe.Checked = False
        CheckCodSitTrib.Checked = False
        CheckCustoMedio.Checked = False
        CheckEstoqueMinimo.Checked = False
        CheckICMS.Checked = False
        CheckIVA.Checked = False
        CheckMoeda.Checked = False
        CheckPorCódigo.Checked = False
        CheckPorPercentual.Checked = False
        CheckPorReferencia.Checked = False
        CheckPorValor.Checked = False
        CheckPrecoAVista.Checked = False
        CheckPrecoPromocao.Checked = False
        CheckPrecoTabela.Checked = False
        CheckSitTrib.Checked = False
        CheckUnidade.Checked = False
        ChkPrecoAtacado.Checked = False
        CheckQteAtacado.Checked = False
        ' These two boxes are cleared above with the rest and then set back on, which leaves the
        ' form in the same by-code, by-value mode that Load selects.
        CheckPorValor.Checked = True
        CheckPorCódigo.Checked = True
        ChkPacote.Checked = False
        chkInativo.Checked = False
        ChkEcfAliquota.Checked = False
        CheckZerarEstoque.Checked = False
        CheckMargemAvista.Checked = False
        CheckMargemTabela.Checked = False
        CheckMargemPromoção.Checked = False
        txtMargemAvista.Text = ""
        txtMargemTabela.Text = ""
        txtMargemPromoção.Text = ""
        CheckCBenef.Checked = False
        txtCBenef.Text = ""
        chkIBSCBS_CST.Checked = False
        chkIBSCBS_cClassTrib.Checked = False
        ChkIBSAliquota.Checked = False
        chkCBSAliquota.Checked = False
        txtIBSAliquota.Text = ""
        txtCBSAliquota.Text = ""
        ' Focus goes back to the first code field so a new range can be typed at once.
        txtCodigo1.Focus()
    End Sub

    Private Sub AlteracaoProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckPorCódigo.Select()
        ' The company record is loaded before the combos are filled.
        Empresas = Oempresa.ConsultarEmpresaPorCódigo(CódigoDaEmpresa)
        ' These combos sit with the filter text boxes; the clear handler blanks their Text but
        ' does not reload their lists.
        EncheCombo(txtLinha, "select * from linha", "Linha_descricao", "linha_codigo")
        EncheCombo(txtSetor, "select * from setor", "setor_descricao", "setor_codigo")
        EncheCombo(txtMarca, "select * from marca", "marca", "código")
        EncheCombo(txtUnidade, "select * from unidade", "unidade_descricao", "unidade_codigo")
        EncheCombo(txtMoeda, "select * from moedas", "descrição", "código")
        EncheCombo(txtClassFiscal, "select * from clafiscal", "descricao", "codigo")

        ' The same tables are loaded again into separate DataTables. That keeps the update combos'
        ' selections independent of the filter combos above.
        EncheCombo(ComboLinha, "select * from linha", "Linha_descricao", "linha_codigo")
        EncheCombo(ComboSetor, "select * from setor", "setor_descricao", "setor_codigo")
        EncheCombo(ComboMarca, "select * from marca", "marca", "código")
        EncheCombo(ComboLocal, "select * from localização", "descrição", "código")
        ' The update combos start disabled and blank; each is enabled by its check box.
        ComboLinha.Enabled = False
        ComboSetor.Enabled = False
        ComboMarca.Enabled = False
        ComboLocal.Enabled = False

        ' ComboSinal starts at "=" on every load; the clear handler leaves it unchanged.
        ComboSinal.Text = "="
        CheckPorCódigo.Checked = True
        CheckPorValor.Checked = True
        ' Label1 starts empty.
        Label1.Text = ""

        txtCodigo1.Focus()
    End Sub

    ''' <summary>
    ''' Binds a combo to the rows of a query, showing NomeCampo and returning CampoCódigo as the value.
    ''' Errors are reported in a message box rather than thrown, and the combo always ends with no
    ''' selection.
    ''' </summary>
    Private Sub EncheCombo(Combo As ComboBox, Sql As String, NomeCampo As String, CampoCódigo As String)
        ' Fill opens a closed connection and closes it again afterwards, so the connection is
        ' never opened here explicitly.
        Conexao = New OleDbConnection(ConnectionString)

        Try
            cmd = New OleDbCommand(Sql, Conexao)
            Dim Da As New OleDbDataAdapter(Sql, Conexao)
            Dim Dt As New DataTable

            Da.Fill(Dt)
            ' Dropping the old source first lets the new table replace any earlier binding on the
            ' same combo.
            Combo.DataSource = Nothing
            Combo.DataSource = Dt
            Combo.DisplayMember = NomeCampo
            Combo.ValueMember = CampoCódigo

        Catch ex As Exception
            MsgBox("Erro na Busca de FormaPagto(Combo). " & Err.Description, MsgBoxStyle.Critical, "ERRO")
        End Try
        ' Binding a non-empty table selects its first row, so this reset runs after binding to
        ' leave the combo blank, and it also runs after an error.
        Combo.SelectedIndex = -1
    End Sub

End Class

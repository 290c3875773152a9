Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports DaoNFe
Imports ModelNFe

Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' F3 and F10 go through the toolbar handler as if the Excluir1 and Salvar buttons were
    ''' clicked, so that handler's permission checks still apply. F2 clears the screen and F4 shows
    ''' the search form.
    ''' </summary>
    Private Sub CatalogoProdutos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then Process.Start("http://www.garmevio.example/Manual%20-%20Garmevio_arquivos/Page554.htm")
        If e.KeyCode = Keys.F2 Then LimparCampos()
        If e.KeyCode = Keys.F3 Then ToolBar1_ButtonClick(ToolBar1, New ToolBarButtonClickEventArgs(Excluir1))
        If e.KeyCode = Keys.F4 Then procuraprodutos.Show()
        If e.KeyCode = Keys.F10 Then ToolBar1_ButtonClick(ToolBar1, New ToolBarButtonClickEventArgs(Salvar))
        If e.KeyCode = Keys.F12 Then End
    End Sub

    Private Sub CatalogoProdutos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono's Application.Exit closes this form again: only the first close ends the program.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    Private Sub CatalogoProdutos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' More than one process with this program's name means another copy is running. The user
        ' may continue or end this copy.
        Dim jaAberto As Boolean = Diagnostics.Process.GetProcessesByName(Diagnostics.Process.GetCurrentProcess.ProcessName).Length > 1
        If jaAberto Then
            If MsgBox("Aplicativo Já Esta Aberto, Deseja Abrir Outra Tela ?", MsgBoxStyle.YesNo) = vbNo Then End
        End If
        Try
            ' Company, user and path values come from the settings saved with SaveSetting, with ""
            ' when a key is absent.
            CódigoDaEmpresa = GetSetting("Garmevio", "Empresa", "CódigoDaEmpresa", "")
            CódigoDoUsuário = GetSetting("Garmevio", "Usuário", "CódigoDoUsuário", "")
            PathSistema = GetSetting("Garmevio", "Empresa", "PathSistema", "")
            Pathempresa = GetSetting("Garmevio", "Empresa", "Path", "")
        Catch
            MsgBox("Empresa Não Localizada.", MsgBoxStyle.Critical)
            End
        End Try
        ArquivoIni = App_Path() & "estoque.ini"
        ' The order matters. CarregarEmpresas fills Empresas, TipoBcoDados and BancoDeDados, which
        ' AbreBancoDados reads to choose the backend and build ConnectionString and Conexao, and
        ' the queries below use those.
        CarregarEmpresas()
        AbreBancoDados(CódigoDaEmpresa)
        EmpresaRemetente = Empresas.Fantasia

        ' A missing, zero or non-numeric DecimalValor setting falls back to 2 decimals.
        If Val(Fu_le_Meuini("Sistema", "DecimalValor", 10)) > 0 Then
            DecimalValor = Fu_le_Meuini("Sistema", "DecimalValor", 10)
        Else
            DecimalValor = 2
        End If

        ' This sets NomeDoUsuário and the permission flags, and it can end the program before the
        ' form finishes loading.
        VerificarUsuário()

        ' Only MASTER may change these three check boxes. User 999 is named "ADM" by
        ' VerificarUsuário, so that user gets them disabled too.
        If NomeDoUsuário.Trim.ToUpper = "MASTER" Then
            CheckAtivo.Enabled = True
            CheckNãoComissionar.Enabled = True
            CheckGrade.Enabled = True
        Else
            CheckAtivo.Enabled = False
            CheckNãoComissionar.Enabled = False
            CheckGrade.Enabled = False
        End If
        If Not Directory.Exists("c:\log") Then Directory.CreateDirectory("c:\log")

        ' Conexao was closed by VerificarUsuário, so it is reopened here. CloseConnection closes
        ' it again together with the reader.
        MySql = "select count(estoque_codigo) as QteProdutos from produtos "
        cmd = New OleDbCommand(MySql, Conexao)
        If Conexao.State = ConnectionState.Closed Then Conexao.Open()
        MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        If MyDR.Read Then
            ' With 152 products the box shows "152 Produtos ".
            textbox1.Text = MyDR.Item("Qteprodutos") & " Produtos "
        End If
        MyDR.Close()

        If Dir$(App_Path() & "\Produtos.ex") <> "" Then
            Text = Text & " - " & FileDateTime(App_Path() & "\Produtos.ex") & " - Empresa: " & Empresas.Código + " - " + Empresas.j
        End If

        ' These stock and date fields are display-only.
        txtSaldoAnterior.Enabled = False
        txtEntradas.Enabled = False
        txtSaidas.Enabled = False
        txtSaldoAtual.Enabled = False
        txtUltimaVenda.Enabled = False
        txtCadastro.Enabled = False

        EncheCombo(txtLinha, "select * from linha", "Linha_descricao")
        EncheCombo(txtSetor, "select * from setor", "setor_descricao")
        EncheCombo(txtMarca, "select * from marca", "marca")
        EncheCombo(txtUnidade, "select * from unidade", "unidade_descricao")
        EncheCombo(txtLocalizacao, "select * from localização", "descrição")
        EncheCombo(txtMoeda, "select * from moedas", "descrição")
        EncheCombo(txtTipo, "select * from tipoproduto", "descrição")
        EncheCombo(ComboCCusto, "select * from [centro de custo]", "descrição")
        EncheCombo(txtECF, "select * from icms", "descrição")

        ' The expense combo is loaded and shown only when PlanoDeContas is "S".
        If Fu_le_Meuini("pagamentos", "PlanoDeContas", 3).Trim.ToUpper = "S" Then EncherComboDespesas()

        ComboTipoValidade.Items.Add("Garantia")
        ComboTipoValidade.Items.Add("Validade")
        txtOrigem.Items.Add("0 - Nacional")
        txtOrigem.Items.Add("1 - Estrangeira - Importação Direta")
        txtOrigem.Items.Add("2 - Estrangeira - Adquirida no Mercado Interno")
        txtOrigem.Items.Add("3 - Nacional importação superior a 40%")
        txtOrigem.Items.Add("4 - Nacional")
        txtOrigem.Items.Add("5 - Nacional importação inferior a 40%")
        txtOrigem.Items.Add("6 - Estrangeira importada diretamente, sem similar nacional")
        txtOrigem.Items.Add("7 - Estrangeira - Adquirida no Mercado Interno, sem similar nacional")
        txtOrigem.Items.Add("8 - Nacional - importação superior a 70%")

        ' Regime "1" or "2" lists the three-digit Simples Nacional codes, and "3" lists the
        ' two-digit normal-regime codes. In each list the first item is a heading, not a code. Any
        ' other regime leaves txtSit2 empty and only warns.
        If Empresas.Regime = "1" Or Empresas.Regime = "2" Then
            txtSit2.Items.Add("      Simples Nacional:")
            txtSit2.Items.Add("101 - Tributada Com Permissão de Crédito")
            txtSit2.Items.Add("102 - Tributada Sem Permissão de Crédito")
            txtSit2.Items.Add("103 - Isenção do Icms para Faixa de Receita Bruta")
            txtSit2.Items.Add("201 - Tributada Com Permissão de Crédito e Com Cobrança do ICMS por ST")
            txtSit2.Items.Add("202 - Tributada Sem Permissão de Crédito e Com Cobrança do ICMS por ST")
            txtSit2.Items.Add("203 - Isenção do Icms para Faixa de Receita Bruta e Com Cobrança do ICMS por ST")
            txtSit2.Items.Add("300 - Imune")
            txtSit2.Items.Add("400 - Não Tributada")
            txtSit2.Items.Add("500 - Icms Cobrado Anteriormente por ST ou por Antecipação")
            txtSit2.Items.Add("900 - Outros")
        ElseIf Empresas.Regime = "3" Then
            txtSit2.Items.Add("     Tributação Normal:")
            txtSit2.Items.Add("00 - Tributada Integralmente")
            txtSit2.Items.Add("10 - Tributada Com Cobrança do Icms por ST")
            txtSit2.Items.Add("10 - Tributada Com Cobrança do Icms por ST ( com partilha do ICMS entre a UF de origem e a UF de destino ou a UF definida na legislação )")
            txtSit2.Items.Add("20 - Com Redução da base de Cálculo")
            txtSit2.Items.Add("30 - Isenta ou Não Tributada e Com Cobrança do Icms por ST")
            txtSit2.Items.Add("40 - Isenta")
            txtSit2.Items.Add("41 - Não Tributada")
            txtSit2.Items.Add("41 - Não Tributada ( ICMSST devido para a UF de destino, nas Operações Interestaduais de produtos que tiveram retenção de ICMS por ST na UF do remetente )")
            txtSit2.Items.Add("50 - Suspensão")
            txtSit2.Items.Add("51 - Diferimento")
            txtSit2.Items.Add("60 - Cobrado Anteriormente por ST")
            txtSit2.Items.Add("70 - Com redução da base de cálculo e cobrança do ICMS por ST")
            txtSit2.Items.Add("90 - Outras ( com partilha do ICMS entre a UF de destino e a UF definida na legislação )")
            txtSit2.Items.Add("90 - Outras")
        Else
            MsgBox("Verificar Regime no arquivo empresas.", MsgBoxStyle.Critical)
        End If
        ' Each price label keeps its designer text unless the ini holds a non-blank replacement.
        If Trim(Fu_le_Meuini("Produtos", "LabelAvista", 20)) <> "" Then Label45.Text = Trim(Fu_le_Meuini("Produtos", "LabelAvista", 20))
        If Trim(Fu_le_Meuini("Produtos", "LabelTabela", 20)) <> "" Then Label46.Text = Trim(Fu_le_Meuini("Produtos", "LabelTabela", 20))
        If Trim(Fu_le_Meuini("Produtos", "LabelPromocao", 20)) <> "" Then Label47.Text = Trim(Fu_le_Meuini("Produtos", "LabelPromocao", 20))

        ' A comma in the mask becomes a dot, so "0,000" turns into "0.000". A blank setting gives
        ' "0".
        If Trim(Fu_le_Meuini("sistema", "MascaraQtde", 10)) <> "" Then
            MascaraQtde = Trim(Fu_le_Meuini("sistema", "MascaraQtde", 10))
            MascaraQtde = Replace(MascaraQtde, ",", ".")
        Else
            MascaraQtde = "0"
        End If

        ' With no IBPT validity date, the form hides while FrmIBPT runs as a modal dialog. The
        ' title then shows whatever the ini holds afterwards.
        If Trim(Fu_le_Meuini("Produtos", "ValidadeIBPT", 15)) = "" Then
            Me.Visible = False
            FrmIBPT.ShowDialog()
            Me.Visible = True
            Text = Text & " - Validade IBPT: " & Fu_le_Meuini("Produtos", "ValidadeIBPT", 15)
        Else
            ' DateDiff counts days from today to the stored date. A stored date one day before
            ' today gives -1, so the dialog is shown again.
            If DateDiff("d", Format(Today, "dd/MM/yyyy"), Trim(Fu_le_Meuini("Produtos", "ValidadeIBPT", 15))) < 0 Then
                Me.Visible = False
                FrmIBPT.ShowDialog()
                Me.Visible = True
            End If
            Text = Text & " - Validade IBPT: " & Fu_le_Meuini("Produtos", "ValidadeIBPT", 15)
        End If

        ' An "N" setting skips the minimum-stock check entirely. Otherwise only MASTER is asked.
        If Fu_le_Meuini("Produtos", "ListarEstoqueMinimo", 3).Trim.ToUpper = "N" Then
        ElseIf NomeDoUsuário.Trim.ToUpper = "MASTER" Then
            Conexao = New OleDbConnection(ConnectionString)
            If TipoBcoDados = "SQL" Then
                ' This applies the same filter as VerificarEstoqueMinimo: active products with a
                ' positive minimum whose current stock is below it. SQL Server compares the active
                ' flag with 1, the other backend with true.
                MySql = "select count(*) as minimo from produtos where  estoque_minimo > 0 and estoque_anterior+entradas-saídas<estoque_minimo and estoque_ativo=1  "
            Else
                MySql = "select count(*) as minimo from produtos where  estoque_minimo > 0 and estoque_anterior+entradas-saídas<estoque_minimo and  estoque_ativo=true "
            End If
            cmd = New OleDbCommand(MySql, Conexao)
            Try
                If Conexao.State = ConnectionState.Closed Then Conexao.Open()
                MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If MyDR.Read Then
                    If MyDR.Item("minimo") > 0 Then
                        ' Yes exports the list and No just continues. Cancel offers to write "N",
                        ' which stops this question on later openings until the toolbar's
                        ' EstoqueMinimo button sets it back to "S".
                        Select Case MsgBox("Existem " & MyDR.Item("minimo") & " produtos com estoque mínimo, deseja visualizar?", vbYesNoCancel + vbQuestion, "Estoque Mínimo")
                            Case vbYes
                                VerificarEstoqueMinimo()
                            Case vbNo

                            Case Else
                                If MsgBox("Atenção! Não deseja mais receber informação do estoque mínimo?", vbQuestion + vbYesNo) = vbYes Then
                                    EscreveIni("Produtos", "ListarEstoqueMinimo", "N")
                                End If
                        End Select
                    End If
                End If
            Catch ex As Exception
                MsgBox("Erro durante leitura do estoque minimo. " & Err.Description, vbCritical)
            Finally
                MyDR.Close()
            End Try
        End If

        ' Button5 appears only when FaturarParcial is "S"; otherwise it keeps its designer
        ' visibility.
        If Fu_le_Meuini("pedido", "FaturarParcial", 3).Trim.ToUpper = "S" Then
            Button5.Visible = True
        End If

        ' Each label takes its trimmed ini text only when that text is not blank.
        If Trim(Fu_le_Meuini("Produtos", "Label84", 50)) <> "" Then Label84.Text = Fu_le_Meuini("Produtos", "Label84", 50).Trim
        If Trim(Fu_le_Meuini("Produtos", "Label85", 50)) <> "" Then Label85.Text = Fu_le_Meuini("Produtos", "Label85", 50).Trim
        If Trim(Fu_le_Meuini("Produtos", "Label86", 50)) <> "" Then Label86.Text = Fu_le_Meuini("Produtos", "Label86", 50).Trim
        If Trim(Fu_le_Meuini("Produtos", "Label87", 50)) <> "" Then Label87.Text = Fu_le_Meuini("Produtos", "Label87", 50).Trim

        ' A new product starts out marked active.
        CheckAtivo.Checked = True

    End Sub

    ''' <summary>
    ''' Fills ComboDespesa with the distinct, sorted, non-empty debit nicknames from PlanoContas.
    ''' The empty first item lets the user leave the expense unset.
    ''' </summary>
    Sub EncherComboDespesas()
        Label36.Visible = True
        ComboDespesa.Visible = True
        ComboDespesa.Items.Clear()
        ComboDespesa.Items.Add("")
        Conexao = New OleDbConnection(ConnectionString)
        MySql = " select distinct apelido from PlanoContas where tipo = 'Débito' and apelido <> '' order by apelido  "
        cmd = New OleDbCommand(MySql, Conexao)
        Try
            cmd.Connection.Open()
            MyDR2 = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            ' The first Read takes the first nickname and the While loop adds the rest, so every
            ' row is added once.
            If MyDR2.Read Then
                ComboDespesa.Items.Add(MyDR2.Item("apelido"))
                While MyDR2.Read
                    ComboDespesa.Items.Add(MyDR2.Item("apelido"))
                End While
            End If
        Catch ex As Exception
            MsgBox("Erro Durante Leitura do Plano de contas. " & Err.Description, MsgBoxStyle.Critical, "Garmevio")
        Finally
            ' Closes the connection when an error stopped the reader from closing it.
            If Conexao.State = ConnectionState.Open Then Conexao.Close()
        End Try
        ComboDespesa.Visible = True
        Label36.Visible = True
    End Sub

    ''' <summary>
    ''' CommandTimeout 0 lets the statement run with no time limit. Conexao must already be open, as
    ''' ExecuteNonQuery requires. Errors are shown in a message and not passed to the caller.
    ''' </summary>
    Sub ExecutaComando(ComandoSql As String)
        Try
            cmd = New OleDbCommand(ComandoSql, Conexao)
            cmd.CommandTimeout = 0
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Erro: " & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub VerificarUsuário()
        ' Code "999" gets every permission and the name "ADM" without reading the database.
        If CódigoDoUsuário = "999" Then
            PermissãoParaAlterar = True
            PermissãoParaExcluir = True
            PermissãoParaConsultar = True
            NomeDoUsuário = "ADM"
        Else
            PermissãoParaAlterar = False
            PermissãoParaExcluir = False
            PermissãoParaConsultar = False
            ' The rights for function 13 are read from the permission row joined to its user. Each
            ' flag that is set in that row grants the matching permission. With no row, all three
            ' stay False.
            MySql = " SELECT * frOM Permissao,usuario  WHERE permissao.idusuario = ? and usuario.idusuario=permissao.idusuario and  idfuncao=13"
            cmd = New OleDbCommand(MySql, Conexao)
            ' Val turns non-numeric text into 0, so an empty code looks up user 0.
            cmd.Parameters.AddWithValue("@idusuario", CLng(Val(CódigoDoUsuário)))
            Try
                If Conexao.State = ConnectionState.Closed Then Conexao.Open()
                cmd.CommandTimeout = 0
                MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If MyDR.Read Then
                    If MyDR.Item("alteracao") Then PermissãoParaAlterar = True
                    If MyDR.Item("Exclusao") Then PermissãoParaExcluir = True
                    If MyDR.Item("Consulta") Then PermissãoParaConsultar = True
                    NomeDoUsuário = MyDR.Item("usuario")
                End If
            Catch ex As Exception
                MsgBox("Erro Durante Leitura de Permissões de Usuário: " & Err.Description, MsgBoxStyle.OkOnly)
            Finally
                Conexao.Close()
            End Try
            ' With no consult right, the program ends here. This also happens after a read error,
            ' since the flag then stays False.
            If PermissãoParaConsultar = False Then
                MsgBox("Usuário Sem Permissão para Consulta.", MsgBoxStyle.Critical)
                End
            End If
            Text = Text & "      - Usuário: " & CódigoDoUsuário & "-" & NomeDoUsuário
        End If
    End Sub

    ''' <summary>
    ''' Returns True for user 999. For anyone else it returns True only when their permission row
    ''' for the function with this description has alteracao set. No row, or any error, gives False.
    ''' </summary>
    Private Function VerificarPermissão(função As String)
        If CódigoDoUsuário = "999" Then Return True
        Sql = "SELECT * frOM Permissao,funcao  WHERE permissao.idusuario = ? And descricao = ? and permissao.idfuncao=funcao.idfuncao "
        cmd = New OleDbCommand(Sql, Conexao)
        cmd.Parameters.AddWithValue("@idusuario", CLng(Val(CódigoDoUsuário)))
        ' A Nothing description is sent as "" so the parameter always has a value.
        cmd.Parameters.AddWithValue("@descricao", If(função, ""))
        Try
            If Conexao.State = ConnectionState.Closed Then Conexao.Open()
            cmd.CommandTimeout = 0
            MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If MyDR.Read Then
                If MyDR.Item("alteracao") Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox("Erro Durante Leitura de Permissões de Usuário: " & Err.Description, MsgBoxStyle.OkOnly)
            Return False
        Finally
            Conexao.Close()
        End Try
        Text = Text & " verificar permissão - " & função & " - Usuário: " & CódigoDoUsuário & "-" & MyDR.Item("usuario")
    End Function

    Private Sub CarregarEmpresas()
        ' The saved code is tried first. If no company matches, company 1 is tried, and if that
        ' also fails the program ends.
        Empresas = oEmpresas.ConsultarEmpresaPorCódigo(CódigoDaEmpresa)
        If Empresas Is Nothing Then
            MsgBox("Empresa " & CódigoDaEmpresa & " não localizada, configurando empresa padrão(1).", MsgBoxStyle.Critical)
            Empresas = oEmpresas.ConsultarEmpresaPorCódigo(1)
            If Empresas Is Nothing Then
                MsgBox("Empresa " & CódigoDaEmpresa & " não localizada.", MsgBoxStyle.Critical)
                End
            End If
        End If
        ' Only "SQL" and "POSTGRESQL" change TipoBcoDados. Any other value keeps the earlier one.
        If Empresas.TipoBcoDados = "SQL" Then
            TipoBcoDados = "SQL"
        ElseIf Empresas.TipoBcoDados = "POSTGRESQL" Then
            TipoBcoDados = "POSTGRESQL"
        End If
        ' TipoDataSql is copied from the company record as it is.
        TipoDataSql = Empresas.TipoDataSQL
        If Empresas.j.ToUpper.Contains("ALFAVERDE") Then
            SaveSetting("Garmevio", "Empresa", "CódigoDaEmpresa", 2)
            CódigoDaEmpresa = 2
        End If
        ' BancoDeDados must be set before VerificarNomeDoBancoDados, which splits it into
        ' NomeDoBancoDados and PastaSistema.
        BancoDeDados = Empresas.BancoDeDados
        VerificarNomeDoBancoDados()
    End Sub


End Class

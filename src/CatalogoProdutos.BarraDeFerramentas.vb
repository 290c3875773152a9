' Handles the product catalogue form's toolbar and its side buttons. Each toolbar button's Tag
' string picks a branch that opens a related form or external program, clears or saves the current
' product, or moves between products by code. The navigation branches query the produtos table for
' the lowest or highest estoque_codigo, either overall or relative to txtCodigo. They write the
' code they find back into txtCodigo and pass it, with a select for the full row, to
' LocalizaProduto to fill the form. Saving and deleting go through the permission checks first,
' and saving sets ws_opção from txtCodigo before SalvarProduto runs. The minimum-stock branch
' writes a semicolon-separated report file through MeuLog and then opens it.
Imports System.IO
Imports System.Data.OleDb
Imports Utils
Imports System.Data.SqlClient
Imports DaoNFe
Imports ModelNFe

Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on e.Button.Tag.ToString, so each button's Tag must match one of the Case strings
    ''' exactly. An unmatched Tag does nothing, and a button with no Tag throws on ToString.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag.ToString
            Case "Novo"
                ' Exit Select leaves the fields and ws_opção untouched when the user lacks
                ' permission.
                If PermissãoParaAlterar() = False Then
                    MsgBox("Usuário Não tem Permissão Para Alterar.", MsgBoxStyle.Critical)
                    Exit Select
                End If
                LimparCampos()
                ' Marks insert mode, but the Salvar branch recomputes ws_opção from txtCodigo
                ' before saving.
                ws_opção = "Incluir"
                txtReferencia.Focus()
            Case "Salvar"
                If PermissãoParaAlterar() = False Then
                    MsgBox("Usuário Não tem Permissão Para Alterar.", MsgBoxStyle.Critical)
                    Exit Select
                End If
                ' A blank code means the product has not been stored yet. For example, "  " trims
                ' to "" and gives "Incluir", while "00125" gives "Alterar".
                If Trim(txtCodigo.Text) = "" Then
                    ws_opção = "Incluir"
                Else
                    ws_opção = "Alterar"
                End If
                ' The Salvar button is disabled and the wait cursor shown while SalvarProduto
                ' runs, so a second click cannot start another save. Both are restored only if
                ' SalvarProduto returns without throwing.
                Salvar.Enabled = False
                Me.Cursor = Cursors.WaitCursor
                SalvarProduto()
                Salvar.Enabled = True
                Me.Cursor = Cursors.Default
            Case "LimparProdutos"
                LimparCampos()
            Case "Excluir"
                If PermissãoParaExcluir() = False Then
                    MsgBox("Usuário Não tem Permissão Para Excluir.", MsgBoxStyle.Critical)
                    Exit Select
                End If
                ExcluirProduto()

            Case "Ajuda"
                Process.Start("http://www.garmevio.com.br/Manual%20-%20Garmevio_arquivos/Page554.htm")
            Case "Sair"
                Me.Close()
            Case "Relatórios"
                ' Runs a program from the application folder through Shell with style 1, a normal
                ' focused window. If the file is missing, the user is told and nothing runs.
                If File.Exists(App_Path() & "\relatorioprodutos.ex") Then
                    Call Shell(App_Path() & "\relatorioprodutos.ex", 1)
                Else
                    MsgBox("Arquivo relatório não encontrado.", MsgBoxStyle.Information)
                    Exit Select
                End If


            Case "Pesquisar"

                Call LimparCampos()
                ' The backing field m_procuraprodutos is checked directly, so testing does not
                ' create the form. An existing, undisposed instance is restored if minimized and
                ' brought forward. Show then uses the My.Forms default instance, which creates a
                ' new form when none exists or the old one was disposed.
                If Not My.Forms.m_procuraprodutos Is Nothing Then
                    If Not procuraprodutos.IsDisposed Then
                        If procuraprodutos.WindowState = FormWindowState.Minimized Then procuraprodutos.WindowState = FormWindowState.Normal
                        procuraprodutos.Activate()
                        procuraprodutos.BringToFront()
                    End If
                End If
                procuraprodutos.Show()
            Case "Procurar2"
                ' The toolbar button stays disabled and the wait cursor shows while the second
                ' search form is opened.
                ToolBarButton1.Enabled = False

                Me.Cursor = Cursors.WaitCursor
                Call LimparCampos()

                If Not My.Forms.m_procuraprodutos2 Is Nothing Then
                    If Not procuraprodutos2.IsDisposed Then
                        If procuraprodutos2.WindowState = FormWindowState.Minimized Then procuraprodutos2.WindowState = FormWindowState.Normal
                        procuraprodutos2.Activate()
                        procuraprodutos2.BringToFront()
                    End If
                End If
                procuraprodutos2.Show()

                ToolBarButton1.Enabled = True
                Me.Cursor = Cursors.Default
            Case "PrimeiroRegistro"
                PrimeiroRegistro1.Enabled = False
                Me.Cursor = Cursors.WaitCursor
                Conexao = New OleDbConnection(ConnectionString)
                ' An aggregate always returns one row, and its value is NULL when the table is
                ' empty. The IsDBNull check therefore leaves the form unchanged when there are no
                ' products.
                Sql = "select top 1 min(estoque_codigo) AS estoque_codigo from produtos "
                cmd = New OleDbCommand(Sql, Conexao)
                Try
                    cmd.Connection.Open()
                    MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                    If MyDR.Read AndAlso Not IsDBNull(MyDR("estoque_codigo")) Then
                        txtCodigo.Text = MyDR("estoque_codigo")
                        ' The found code is written into txtCodigo and also drives the full-row
                        ' select handed to LocalizaProduto, which loads the form.
                        Sql = "select * from produtos where estoque_codigo ='" & txtCodigo.Text & "'"
                        Call LocalizaProduto(MyDR("estoque_codigo"), Sql)
                    End If
                Catch ex As Exception
                    MsgBox(Err.Description)
                Finally
                    MyDR.Close()
                End Try
                Me.Cursor = Cursors.Default
                PrimeiroRegistro1.Enabled = True

            Case "RegistroAnterior"
                RegistroAnterior.Enabled = False
                Me.Cursor = Cursors.WaitCursor
                Conexao = New OleDbConnection(ConnectionString)
                ' Finds the largest code strictly below the current one. OleDb binds the ? by
                ' position, so the name "@codigo" is not used for matching. For example, with
                ' codes 10, 20 and 30 and txtCodigo at 20, the result is 10. At 10 the max is NULL
                ' and the form stays put.
                Sql = "select top 1 max(estoque_codigo) AS Codigo from produtos where estoque_codigo < ?"
                cmd = New OleDbCommand(Sql, Conexao)
                cmd.Parameters.AddWithValue("@codigo", txtCodigo.Text)
                Try
                    cmd.Connection.Open()
                    MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                    If MyDR.Read Then
                        If Not IsDBNull(MyDR("codigo")) Then
                            txtCodigo.Text = MyDR("codigo")
                            Sql = "select * from produtos where estoque_codigo ='" & txtCodigo.Text & "'"

                            Call LocalizaProduto(MyDR("codigo"), Sql)
                        End If
                    End If
                Catch ex As Exception
                    MsgBox(Err.Description)
                Finally
                    MyDR.Close()
                End Try
                Me.Cursor = Cursors.Default
                RegistroAnterior.Enabled = True

            Case "ProximoRegistro"
                ProximoRegistro.Enabled = False
                Me.Cursor = Cursors.WaitCursor
                Conexao = New OleDbConnection(ConnectionString)
                ' Finds the smallest code above the current one. With codes 10, 20 and 30, from 20
                ' it gives 30, and from 30 it returns NULL and nothing changes. The connection was
                ' just created, so the State check always opens it.
                Sql = "select top 1 min(estoque_codigo) AS Codigo from produtos where estoque_codigo > ?"
                cmd = New OleDbCommand(Sql, Conexao)
                cmd.Parameters.AddWithValue("@codigo", txtCodigo.Text)
                Try
                    If Conexao.State = ConnectionState.Closed Then Conexao.Open()
                    MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                    If MyDR.Read Then
                        If Not IsDBNull(MyDR("codigo")) Then
                            txtCodigo.Text = MyDR("codigo")
                            Sql = "select * from produtos where estoque_codigo ='" & txtCodigo.Text & "'"

                            Call LocalizaProduto(MyDR("codigo"), Sql)
                        End If
                    End If
                Catch ex As Exception
                    MsgBox(Err.Description)
                Finally
                    MyDR.Close()
                End Try
                Me.Cursor = Cursors.Default
                ProximoRegistro.Enabled = True

            Case "UltimoRegistro"
                UltimoRegistro.Enabled = False
                Me.Cursor = Cursors.WaitCursor
                Conexao = New OleDbConnection(ConnectionString)
                ' Jumps to the highest code in the table and loads that product in the same way.
                Sql = "select top 1 max(estoque_codigo) AS Codigo from produtos "
                cmd = New OleDbCommand(Sql, Conexao)
                Try
                    cmd.Connection.Open()
                    MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                    If MyDR.Read Then
                        If Not IsDBNull(MyDR("codigo")) Then
                            txtCodigo.Text = MyDR("codigo")
                            Sql = "select * from produtos where estoque_codigo ='" & txtCodigo.Text & "'"

                            Call LocalizaProduto(MyDR("codigo"), Sql)
                        End If
                    End If
                Catch ex As Exception
                    MsgBox(Err.Description)
                End Try
                Me.Cursor = Cursors.Default
                UltimoRegistro.Enabled = True
            Case "Custos"
                MsgBox("Opção Não Liberada.", MsgBoxStyle.Information)
            Case "Configurações"
                frmsenha.ShowDialog()

            Case "Inventário"
                If File.Exists(App_Path() & "\inventário.ex") Then
                    Call Shell(App_Path() & "\inventário.ex", 1)
                Else
                    MsgBox("Arquivo inventário não encontrado.", MsgBoxStyle.Information)
                    Exit Select
                End If

            Case "Serviços"

                ' The value of Empresas.j decides between rebuilding the product index and opening
                ' the services form.
                If Empresas.j.ToUpper = "NOSSA LOJA" Then
                    ' The drop must come before the create because the new index reuses the name
                    ' código, now built on estoque_codigo.
                    ExecutaComando("drop index código on produtos")
                    ExecutaComando("create index código on produtos (estoque_codigo) ")
                    MsgBox("Operação concluída.", MsgBoxStyle.Information)
                    Exit Select

                Else
                    ' The services form is pre-filled with the current product's description and
                    ' code before it is shown.
                    FrmServiços.TxtProduto.Text = txtDescricao.Text
                    FrmServiços.TxtCodpro.Text = txtCodigo.Text
                    FrmServiços.Show()
                    Exit Select
                End If

            Case "Etiquetas"
                If Not My.Forms.m_FrmEtiquetas Is Nothing Then
                    If Not FrmEtiquetas.IsDisposed Then
                        ' Unlike the search forms, a minimized label form is restored to Maximized
                        ' rather than Normal.
                        If FrmEtiquetas.WindowState = FormWindowState.Minimized Then FrmEtiquetas.WindowState = FormWindowState.Maximized
                        FrmEtiquetas.Activate()
                        FrmEtiquetas.BringToFront()
                    End If
                End If
                FrmEtiquetas.Show()

            Case "Transferencia"
                ' With a product loaded, the transfer dialog is pre-filled with its code and
                ' description. Otherwise it opens empty.
                If Not txtCodigo.Text.Trim = "" Then
                    FrmTransferirEstoque.txtcodpro.Text = txtCodigo.Text
                    FrmTransferirEstoque.txtdescrição.Text = txtDescricao.Text
                    FrmTransferirEstoque.ShowDialog()
                    FrmTransferirEstoque.txtquantidade.Focus()
                Else
                    FrmTransferirEstoque.ShowDialog()
                    FrmTransferirEstoque.txtquantidade.Focus()
                End If


            Case "EstoqueMinimo"

                ' The user is asked only when the ListarEstoqueMinimo setting reads "N", and
                ' answering Yes stores "S". The report below runs whatever the answer.
                If Fu_le_Meuini("Produtos", "ListarEstoqueMinimo", 3).Trim.ToUpper = "N" Then
                    If MsgBox("Deseja visualizar o estoque mínimo na abertura da tela?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        EscreveIni("Produtos", "ListarEstoqueMinimo", "S")
                    End If
                End If


                VerificarEstoqueMinimo()

        End Select
    End Sub

    Private Sub VerificarEstoqueMinimo()
        Me.Cursor = Cursors.WaitCursor
        ' Colons are stripped and slashes replaced in the current date-time text so it can go in a
        ' file name. A time of 14:30:10, for example, becomes 143010.
        Dim nomearquivo As String = App_Path() & "\EstoqueMinimo" & "-" & Now.ToString.Replace("/", "-").Replace(":", "") & ".csv"

        Conexao = New OleDbConnection(ConnectionString)
        ' The two queries differ only in the active-flag literal, 1 for SQL and true otherwise.
        ' Both select products with a positive minimum whose current stock, estoque_anterior +
        ' entradas − saídas, is below it. For example, 5 + 3 − 6 = 2 against a minimum of 4 is
        ' listed.
        If TipoBcoDados = "SQL" Then
            MySql = "select estoque_codigo,estoque_descrição,estoque_anterior+entradas-saídas as estoque,estoque_minimo  from produtos where estoque_minimo > 0 and estoque_anterior+entradas-saídas<estoque_minimo and estoque_ativo=1  "
        Else
            MySql = "select estoque_codigo,estoque_descrição,estoque_anterior+entradas-saídas as estoque,estoque_minimo  from produtos where estoque_minimo > 0 and estoque_anterior+entradas-saídas<estoque_minimo and estoque_ativo=true "
        End If
        cmd = New OleDbCommand(MySql, Conexao)
        Try
            cmd.Connection.Open()
            MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            ' The header line is written only when rows exist. Each row is then appended as
            ' code;description;minimum;stock, so an empty result produces no file.
            If MyDR.HasRows Then
                MeuLog.log(String.Format("" + "Codigo" + ";" + "Produtos com estoque minimo: " & Now & ";" + "Minimo" + ";" + "Estoque"), nomearquivo)
                Do While MyDR.Read
                    If MyDR("estoque_minimo") > 0 Then
                        MeuLog.log(String.Format(MyDR("estoque_codigo") & ";" & MyDR("estoque_descrição") & ";" & MyDR("estoque_minimo") & ";" & MyDR("estoque")), nomearquivo)
                    End If
                Loop
            End If
        Catch ex As Exception
            MsgBox("Erro durante leitura do estoque minimo. " + Err.Description, MsgBoxStyle.Critical)
        Finally
            ' The reader is never closed here, so the connection is closed explicitly.
            If Conexao.State = ConnectionState.Open Then Conexao.Close()
        End Try
        Me.Cursor = Cursors.Default
        MsgBox("Operação concluída.", MsgBoxStyle.Information)
        ' A missing file means no product was below its minimum, or reading failed. Otherwise the
        ' CSV opens in the program associated with that extension.
        If File.Exists(nomearquivo) Then
            System.Diagnostics.Process.Start(nomearquivo)
        Else
            MsgBox("Registro não encontrado.", MsgBoxStyle.Information)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Each of these buttons creates a fresh lookup form and shows it modally, so the catalogue
    ''' waits until it is closed.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim linha As New linhas()
        linha.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Dim s As New setores
        s.ShowDialog()

    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Dim s As New marca
        s.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Dim s As New locais
        s.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unlike the lookup buttons, the product-changes form is shown modeless, so the catalogue
    ''' stays usable alongside it.
    ''' </summary>
    Private Sub atualizacao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btAtualizacoes.Click
        Dim A As New AlteracaoProdutos
        A.Show()

    End Sub


End Class

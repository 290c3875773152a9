Partial Public Class AlteracaoProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>Põe em ws_codigocombo o código da linha de Tabela cuja descrição é Texto ("0" se nenhuma).</summary>
    Sub VerificarCombos(ByVal Tabela As String, ByVal Texto As String, ByVal Campo As String, ByVal CampoCódigo As String)
        ' Starts at "0" so an unmatched description or a failed query still yields a value;
        ' Button1_Click appends it directly, giving for example "estoque_linha=0".
        ws_codigocombo = "0"
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        ' Only the description is a parameter. OleDb binds the ? by position, so the parameter
        ' name has no effect.
        cmd = New OleDb.OleDbCommand("select " & CampoCódigo & " from " & Tabela & " where " & Campo & "=?", Conexao)
        cmd.Parameters.AddWithValue("@descricao", Trim(Texto))
        Try
            Conexao.Open()
            MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If MyDR.Read Then ws_codigocombo = MyDR(0).ToString
            MyDR.Close()
        Catch ex As Exception
            MsgBox("Erro na Busca de " & Tabela & ". " & Err.Description, MsgBoxStyle.Critical, "ERRO")
        End Try
    End Sub

    ''' <summary>Exclui os produtos filtrados sem venda desde DataUltimaVenda, e seus movimentos.</summary>
    Sub ExcluirProdutosSemVenda()
        ' ws_filtrados begins with " where", so the date test joins with " and". Both statements
        ' share this text so they target the same products.
        Dim ProdutosSemVenda As String = " from produtos " & ws_filtrados & " and estoque_ultvenda < ?"
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        Try
            Conexao.Open()
            ' Movements go first, because their subquery reads the products that the next
            ' statement deletes. Reversing the order would leave those movements behind.
            cmd = New OleDb.OleDbCommand("delete from movimento where codpro in (select estoque_codigo" & ProdutosSemVenda & ")", Conexao)
            ' Each new command needs its own value for the single ?.
            cmd.Parameters.AddWithValue("@data", DataUltimaVenda.Value)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete" & ProdutosSemVenda, Conexao)
            cmd.Parameters.AddWithValue("@data", DataUltimaVenda.Value)
            ' Registros counts deleted products only, not movements.
            Registros = cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Erro durante exclusão dos produtos. " & Err.Description, MsgBoxStyle.Critical)
        Finally
            Conexao.Close()
        End Try
    End Sub

    ''' <summary>Cada caixa de marcar habilita o campo que ela governa.</summary>
    Private Sub CheckCampos_CheckedChanged(sender As Object, e As EventArgs) Handles CheckLinha.CheckedChanged, CheckSetor.CheckedChanged, CheckMarca.CheckedChanged, CheckLocal.CheckedChanged,
            ChkIBSAliquota.CheckedChanged, chkCBSAliquota.CheckedChanged, chkIBSCBS_CST.CheckedChanged, chkIBSCBS_cClassTrib.CheckedChanged
        ' Every control is reset whichever box fired, so all eight fields always match their
        ' boxes.
        ComboLinha.Enabled = CheckLinha.Checked
        ComboSetor.Enabled = CheckSetor.Checked
        ComboMarca.Enabled = CheckMarca.Checked
        ComboLocal.Enabled = CheckLocal.Checked
        txtIBSAliquota.Enabled = ChkIBSAliquota.Checked
        txtCBSAliquota.Enabled = chkCBSAliquota.Checked
        txtIBSCBS_CST.Enabled = chkIBSCBS_CST.Checked
        txtIBSCBS_cClassTrib.Enabled = chkIBSCBS_cClassTrib.Checked
    End Sub

    Private Sub TxtFiltroDescrição_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtFiltroDescrição.KeyDown
        ' Enter in the description filter runs the same search as the filter button.
        If e.KeyCode = Keys.Enter Then Button1.PerformClick()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        FrmImportarCSV.Show()
    End Sub

End Class

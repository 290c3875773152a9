Partial Public Class CatalogoProdutos

    Private Sub txtCodigo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodigo.KeyDown
        ' Val takes the leading number and it is padded to five digits, so "42" looks up "00042".
        If e.KeyCode = Keys.Enter And txtCodigo.Text.Trim <> "" Then LocalizaProduto(Format(Val(txtCodigo.Text), "00000"), "")
    End Sub

    ''' <summary>Tributo (nacional) e TributoST (importado) da tabela IBPT para o NCM da tela.</summary>
    Private Sub ValidaNcm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ValidaNcm.Click
        Dim t As New DataTable
        ' Rows are sorted by ex, so the row with the lowest ex comes first, and Fill opens and
        ' closes the new connection itself.
        da = New OleDb.OleDbDataAdapter("select descricao, nacionalfederal, importadosfederal from ibpt where codigo=? order by ex", New OleDb.OleDbConnection(ConnectionStringImposto))
        ' Dots are stripped, so "8471.30.12" matches code 84713012.
        da.SelectCommand.Parameters.AddWithValue("?", Replace(txtNCM.Text.Trim, ".", ""))
        da.Fill(t)
        If t.Rows.Count = 0 Then
            MsgBox("NCM " & txtNCM.Text & " não encontrado na tabela IBPT.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Only the first row, the one with the lowest ex, is shown.
        lblNcm.Text = t.Rows(0)("descricao").ToString
        Tributo.Text = FormatNumber(t.Rows(0)("nacionalfederal"), 2)
        TributoST.Text = FormatNumber(t.Rows(0)("importadosfederal"), 2)
    End Sub

End Class

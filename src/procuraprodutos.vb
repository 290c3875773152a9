''' <summary>Pesquisa de produtos (Pesquisar, F4); o escolhido vai à tela principal por LocalizaProduto.</summary>
Public Class procuraprodutos

    Private Sub procuraprodutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When the option was not already checked, this raises CheckedChanged, which runs
        ' Pesquisar and lists up to 100 products before anything is typed.
        optDescricao.Checked = True
    End Sub

    ''' <summary>
    ''' Switching options raises CheckedChanged on both the option being cleared and the one being
    ''' set, so each switch searches twice.
    ''' </summary>
    Private Sub txtPesquisa_TextChanged(sender As Object, e As EventArgs) Handles txtPesquisa.TextChanged, optDescricao.CheckedChanged, optReferencia.CheckedChanged, optCodigo.CheckedChanged
        Pesquisar()
    End Sub

    Sub Pesquisar()
        Dim Campo As String = If(optCodigo.Checked, "estoque_codigo", If(optReferencia.Checked, "estoque_referência", "estoque_descrição"))
        Dim dt As New DataTable
        MySql = "select top 100 estoque_codigo as Código, estoque_descrição as Descrição, estoque_referência as Referência, estoque_avista as Preço, estoque_anterior+entradas-saídas as Estoque from produtos where " & Campo & " like ? order by " & Campo
        da = New OleDb.OleDbDataAdapter(MySql, New OleDb.OleDbConnection(ConnectionString))
        ' Code is a prefix match and the other fields match anywhere: typing 12 gives 12% for code
        ' and %12% otherwise. The typed text goes only into the ? parameter, and Campo is one of
        ' three fixed column names.
        da.SelectCommand.Parameters.AddWithValue("?", If(optCodigo.Checked, "", "%") & txtPesquisa.Text.Trim & "%")
        Try
            da.Fill(dt)
        Catch ex As Exception
            MsgBox("Erro Durante Leitura da Tabela Produtos: " & Err.Description, MsgBoxStyle.Critical)
        End Try
        DataGridView1.DataSource = dt
        DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Sub Escolher()
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' First throws InvalidOperationException unless a CatalogoProdutos form is open; the MySql
        ' passed along is the shared text of the last search.
        Application.OpenForms.OfType(Of CatalogoProdutos)().First.LocalizaProduto(DataGridView1.CurrentRow.Cells(0).Value.ToString, MySql)
        Close()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex >= 0 Then Escolher()
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If keyData = Keys.Escape Then
            Close()
            Return True
        End If
        If keyData = Keys.Enter Then
            ' A first Enter moves focus to the grid, and a second Enter picks the current row.
            If DataGridView1.Focused Then Escolher() Else DataGridView1.Focus()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class

''' <summary>Procurar2: a mesma pesquisa com outro nome.</summary>
Public Class procuraprodutos2
    Inherits procuraprodutos
End Class

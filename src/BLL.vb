Namespace BLL
    Public Class Produtos
        ''' <summary>
        ''' Returns the first product whose estoque_codigo equals Codigo, or Nothing when no row
        ''' matches. ConnectionString is read as it stands at call time, so the company database
        ''' must already be chosen.
        ''' </summary>
        Public Function ConsultarProdutoPorCódigo(ByVal Codigo As String) As Model.Produtos
            Return Registro.Ler(Of Model.Produtos)(ConnectionString, "select * from produtos where estoque_codigo = ?", Codigo)
        End Function
    End Class

    Public Class Empresa
        ''' <summary>Empresa.mdb beside the program, the list of companies, as MudaEmpresa opens it.</summary>
        Public Shared Function ConexaoEmpresas() As String
            Return "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & App_Path() & "Empresa.mdb;User Id=admin;Password=;"
        End Function

        ''' <summary>The connection to a company's own database, built as AbreBancoDados builds it.</summary>
        Public Shared Function ConexaoDoBanco(ByVal e As Model.Empresa) As String
            ' Only the type "SQL" builds a SQL Server OLE DB string, with the stored password
            ' passed through CripSenha. Every other type, "POSTGRESQL" included, falls through to
            ' the Jet file named in BancoDeDados.
            If e.TipoBcoDados = "SQL" Then Return "Provider=SQLOLEDB.1;Persist Security Info=False;Connect Timeout=900; User ID=" & e.Usuario & ";Password=" & CripSenha(e.Senha) & ";Initial Catalog=" & e.NomeDoBanco & ";Data Source=" & e.Servidor
            Return "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & e.BancoDeDados
        End Function

        Public Function ConsultarEmpresaPorCódigo(ByVal Codigo As Object) As Model.Empresa
            ' The company list is always read from Empresa.mdb, whatever database the company
            ' itself uses. Codigo is an Object so callers can pass either the saved text code or
            ' the number 1.
            Return Registro.Ler(Of Model.Empresa)(ConexaoEmpresas(), "select * from empresa where código = ?", Codigo)
        End Function
    End Class

    Public Class Linhas
    End Class

    Public Class Setor
    End Class

    Public Class Marca
    End Class

    ''' <summary>Lê a primeira linha de uma consulta num objeto, coluna por propriedade de mesmo nome.</summary>
    Friend Class Registro
        ''' <summary>
        ''' Fill opens and closes the adapter's connection by itself. The single positional "?" in
        ''' Sql receives Valor.
        ''' </summary>
        Friend Shared Function Ler(Of T As New)(ByVal Conexao As String, ByVal Sql As String, ByVal Valor As Object) As T
            Dim dt As New DataTable
            Dim da As New OleDb.OleDbDataAdapter(Sql, New OleDb.OleDbConnection(Conexao))
            da.SelectCommand.Parameters.AddWithValue("?", Valor)
            da.Fill(dt)
            ' An empty result gives Nothing, so callers such as CarregarEmpresas must test for it
            ' before using the object.
            If dt.Rows.Count = 0 Then Return Nothing
            Return Preencher(Of T)(dt.Rows(0))
        End Function

        ''' <summary>One row as an object, column by property of the same name.</summary>
        Friend Shared Function Preencher(Of T As New)(ByVal Linha As DataRow) As T
            Dim obj As New T
            For Each c As DataColumn In Linha.Table.Columns
                ' The lookup ignores case, so a column "Estoque_Codigo" fills a property named
                ' estoque_codigo. Columns with no matching public instance property are skipped.
                Dim p = GetType(T).GetProperty(c.ColumnName, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
                If p Is Nothing Then Continue For
                Dim v = Linha(c)
                ' Object-typed properties take the raw value, including DBNull.
                If p.PropertyType Is GetType(Object) Then
                    p.SetValue(obj, v, Nothing)
                ElseIf IsDBNull(v) Then
                    ' A DBNull sets String properties to "". Properties of other types keep their
                    ' default.
                    If p.PropertyType Is GetType(String) Then p.SetValue(obj, "", Nothing)
                Else
                    ' ChangeType turns, for example, a Decimal 3 into an Integer property. A value
                    ' that cannot be converted throws out of Ler.
                    p.SetValue(obj, Convert.ChangeType(v, p.PropertyType), Nothing)
                End If
            Next
            Return obj
        End Function
    End Class
End Namespace

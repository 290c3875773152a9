Namespace BLL
    Public Class Produtos
        Public Function ConsultarProdutoPorCódigo(ByVal Codigo As String) As Model.Produtos
            Return Registro.Ler(Of Model.Produtos)(ConnectionString, "select * from produtos where estoque_codigo = ?", Codigo)
        End Function
    End Class

    Public Class Empresa
        Public Function ConsultarEmpresaPorCódigo(ByVal Codigo As Object) As Model.Empresa
            Dim cn As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & App_Path() & "Empresa.mdb;User Id=admin;Password=;"
            Return Registro.Ler(Of Model.Empresa)(cn, "select * from empresa where código = ?", Codigo)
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
        Friend Shared Function Ler(Of T As New)(ByVal Conexao As String, ByVal Sql As String, ByVal Valor As Object) As T
            Dim dt As New DataTable
            Dim da As New OleDb.OleDbDataAdapter(Sql, New OleDb.OleDbConnection(Conexao))
            da.SelectCommand.Parameters.AddWithValue("?", Valor)
            da.Fill(dt)
            If dt.Rows.Count = 0 Then Return Nothing
            Dim obj As New T
            For Each c As DataColumn In dt.Columns
                Dim p = GetType(T).GetProperty(c.ColumnName, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
                If p Is Nothing Then Continue For
                Dim v = dt.Rows(0)(c)
                If p.PropertyType Is GetType(Object) Then
                    p.SetValue(obj, v, Nothing)
                ElseIf IsDBNull(v) Then
                    If p.PropertyType Is GetType(String) Then p.SetValue(obj, "", Nothing)
                Else
                    p.SetValue(obj, Convert.ChangeType(v, p.PropertyType), Nothing)
                End If
            Next
            Return obj
        End Function
    End Class
End Namespace

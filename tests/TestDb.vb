Imports Mono.Data.Sqlite
Imports Produtos

' Databases for the tests: a SQLite file made from one of the program's schema files.
Friend Module TestDb
    ''' <summary>Creates (anew) the file caminho from schema\&lt;esquema&gt;.sql and returns its path.</summary>
    Function CriarBanco(caminho As String, esquema As String) As String
        If Conexao IsNot Nothing Then Conexao.Close()
        If File.Exists(caminho) Then File.Delete(caminho)
        Using c As New SqliteConnection("Data Source=" & caminho)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema", esquema & ".sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Return caminho
    End Function

    ''' <summary>Runs sql on the file banco with the values as its ? parameters; the rows it reads.</summary>
    Function Ler(banco As String, sql As String, ParamArray valores() As Object) As DataTable
        Dim t As New DataTable
        Using c As New SqliteConnection("Data Source=" & banco), comando As New SqliteCommand(sql, c)
            For Each v In valores : comando.Parameters.Add(New SqliteParameter With {.Value = v}) : Next
            Call New SqliteDataAdapter(comando).Fill(t)
        End Using
        Return t
    End Function

    ''' <summary>
    ''' Company 1 as the program finds it at start: Empresa.mdb beside it, the company's database
    ''' (Jet, or a SQL Server catalog where sql), the IBPT catalog, estoque.ini and the two settings
    ''' (company 1, user 999). Returns the company database's file.
    ''' </summary>
    Function NovaLoja(Optional sql As Boolean = False) As String
        TipoBcoDados = ""
        ArquivoIni = App_Path() & "estoque.ini"
        File.WriteAllLines(ArquivoIni, {"[Sistema]", "DecimalValor=2", "[Produtos]", "ValidadeIBPT=31/12/2099", "ListarEstoqueMinimo=N",
             "ConexaoIBPT=Provider=SQLOLEDB.1;User ID=sa;Password=<password>;Initial Catalog=ImpostoIBPT;Data Source=localhost"})
        Dim pasta = Directory.CreateDirectory(App_Path() & "sqlserver").FullName
        CriarBanco(Path.Combine(pasta, "ImpostoIBPT.db"), "ImpostoIBPT")
        Dim empresas = CriarBanco(App_Path() & "Empresa.mdb", "Empresa")
        Dim banco = CriarBanco(If(sql, Path.Combine(pasta, "LojaTeste.db"), App_Path() & "loja.mdb"), "Dados")
        Ler(empresas, "insert into empresa (Código, empresa, Fantasia, j, Regime, TipoBcoDados, BancoDeDados, NomeDoBanco, Servidor, Usuario, Senha) values (1, 'Loja Teste', 'Loja Teste', 'LOJA TESTE', '3', ?, ?, 'LojaTeste', 'srv', 'sa', 'x')",
            If(sql, "SQL", "ACCESS"), App_Path() & "loja.mdb")
        SaveSetting("Garmevio", "Empresa", "CódigoDaEmpresa", "1")
        SaveSetting("Garmevio", "Usuário", "CódigoDoUsuário", "999")
        Return banco
    End Function
End Module

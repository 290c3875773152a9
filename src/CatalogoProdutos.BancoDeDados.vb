' Builds the product catalog's database connection strings, choosing by TipoBcoDados between SQL
' Server through OLE DB and Jet (Access .mdb) files. AbreBancoDados fills the main, kardex, CEST,
' NCM and IBPT strings. MudaEmpresa reads the company's database path from Empresa.mdb and opens a
' new main connection. VerificarNomeDoBancoDados splits BancoDeDados into file name and folder,
' setting the PastaSistema that the Jet branch of AbreBancoDados uses for the auxiliary .mdb
' paths, so it is called before they are built. LocalizaProduto fetches one product by code, logs
' the lookup and passes on to CamposText.
Imports System.Data.OleDb

Partial Public Class CatalogoProdutos
    Inherits System.Windows.Forms.Form

    Sub AbreBancoDados(ByVal Empresa As String)
        ' Company code read once here and used only for the Jet kardex file name, formatted to two
        ' digits, so code 3 gives Estoque03.mdb.
        Dim CodigoEmpresa As Double = CódigoDaEmpresa

        If TipoBcoDados = "SQL" Then
            Try
                ConnectionString = "Provider=SQLOLEDB.1;Persist Security Info=False;Connect Timeout=900; User ID=" & Empresas.Usuario() & ";Password=" & CripSenha(Empresas.Senha()) & ";Initial Catalog=" & Empresas.NomeDoBanco() & ";Data Source=" & Empresas.Servidor()
                Conexao = New OleDbConnection(ConnectionString)
                ' The connection is opened only to prove the SQL settings work and is closed again
                ' after the Try block.
                Conexao.Open()
                ConnectionStringImposto = Fu_le_Meuini("Produtos", "ConexaoIBPT", 250)
                ConnectionStringCest = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PastaSistema & "cest.mdb"
                ConnectionStringNCM = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PastaSistema & "ncm.mdb"
                TipoDataSql = Empresas.TipoDataSQL()
                TipoBcoDados = Empresas.TipoBcoDados()
                ' Codes above 1 get their own two-digit kardex file, so 12 gives Estoque12.mdb; 1,
                ' 0 and negative codes all share Estoque01.mdb.
                If CódigoDaEmpresa > 1 Then
                    ConnectionStringKardex = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PastaSistema & "Estoque" & Format(CDbl(CódigoDaEmpresa), "00") & ".mdb"
                Else
                    ConnectionStringKardex = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PastaSistema & "Estoque01.mdb"
                End If

            Catch ex As Exception
                ' Any failure while connecting or reading the settings shows the error and ends
                ' the application.
                MsgBox(Err.Description)
                End
            End Try

            Conexao.Close()
        Else

            ' Must run first so that PastaSistema is set for the kardex, CEST and NCM paths below.
            VerificarNomeDoBancoDados()
            ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Empresas.BancoDeDados() & ";User Id=admin;Password=;"
            Conexao = New System.Data.OleDb.OleDbConnection(ConnectionString)
            ' A missing database file ends the application.
            If Not System.IO.File.Exists(BancoDeDados) Then
                MsgBox("Atenção! Banco de Dados " & Empresas.BancoDeDados() & ", Não Encontrado.", MsgBoxStyle.Critical)
                End
            End If
            ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Empresas.BancoDeDados()
            ConnectionStringKardex = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PastaSistema & "Estoque" & Format(CodigoEmpresa, "00") & ".mdb"
            ConnectionStringCest = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PastaSistema & "cest.mdb"
            ConnectionStringNCM = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PastaSistema & "ncm.mdb"
            ConnectionStringImposto = Fu_le_Meuini("Produtos", "ConexaoIBPT", 250)
        End If
    End Sub

    Sub MudaEmpresa(ByVal Empresa As String)

        Dim cn As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & App_Path() & "Empresa.mdb;User Id=admin;Password=;"
        ConexaoEmpresas = New System.Data.OleDb.OleDbConnection(cn)
        If TipoBcoDados = "SQL" Then
            ' This branch only builds the connection object from the SQL credentials already held;
            ' it does not open it.
            ConnectionString = "Provider=SQLOLEDB.1;Persist Security Info=False;Connect Timeout=900; User ID=" & UsuarioSql & ";Password=" & senhaSQL & ";Initial Catalog=" & NomeDoBanco & ";Data Source=" & Servidor
            Conexao = New System.Data.OleDb.OleDbConnection(ConnectionString)

        Else
            MySql = " select código,empresa,bancodedados from empresa where código=?"
            cmd = New System.Data.OleDb.OleDbCommand(MySql, ConexaoEmpresas)
            ' Jet parameters are positional, so the "?" name only marks the single placeholder.
            cmd.Parameters.AddWithValue("?", CódigoDaEmpresa)
            Try
                cmd.Connection.Open()
                ' CloseConnection closes ConexaoEmpresas when the reader closes; the Finally block
                ' also closes it if it is still open.
                MyDR = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If MyDR.Read = True Then
                    CodEmpresa = MyDR.Item("código")
                    BancoDeDados = MyDR.Item("bancodedados")
                    VerificarNomeDoBancoDados()
                    ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & BancoDeDados & ";User Id=admin;Password=;"
                    Conexao = New System.Data.OleDb.OleDbConnection(ConnectionString)
                    Conexao.Open()
                Else
                    ' With no matching row BancoDeDados keeps its earlier value, which is then
                    ' checked for existence below.
                    MsgBox("Erro Durante Leitura do Arquivo Empresa.mdb.", MsgBoxStyle.Information, "Catálogo de Produtos")

                End If
            Catch ex As Exception
                MsgBox(Err.Description)
                MsgBox("Erro Durante Leitura da Tabela Empresa.", MsgBoxStyle.Critical)
            Finally
                If ConexaoEmpresas.State = ConnectionState.Open Then ConexaoEmpresas.Close()
            End Try
            If Not System.IO.File.Exists(BancoDeDados) Then
                MsgBox("Atenção! Banco de Dados: " & BancoDeDados & ", Não Encontrado.", MsgBoxStyle.Critical)
                End
            End If
        End If
    End Sub

    ''' <summary>
    ''' Walks the path backwards one character at a time, prepending to NomeDoBancoDados until a
    ''' backslash; for "C:\Dados\Loja.mdb" the loop stops at position 9, giving "Loja.mdb" and
    ''' PastaSistema "C:\Dados\". Without any backslash Posicao ends at 0 and PastaSistema is empty.
    ''' </summary>
    Private Sub VerificarNomeDoBancoDados()
        NomeDoBancoDados = Nothing
        Dim Posicao As Integer
        Posicao = BancoDeDados.Length
        For Posicao = Posicao To 1 Step -1

            If Mid(BancoDeDados, Posicao, 1) = "\" Then Exit For
            NomeDoBancoDados = Mid(BancoDeDados, Posicao, 1) + NomeDoBancoDados
        Next
        PastaSistema = Mid(BancoDeDados, 1, Posicao)
    End Sub

    Public Function LocalizaProduto(ByVal Codigo As String, ByVal Sql As String) As String

        ' The Sql argument is not used for the lookup; it only goes into the log line.
        Produtos = oProdutos.ConsultarProdutoPorCódigo(Codigo)

        If Produtos Is Nothing Then
            MsgBox("Produto não Localizado.", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.Information)

        Else
            ' Each line holds the timestamp, module name, user name padded to 20 characters, the
            ' product code and the Sql text, appended to LOGProdutos.dat.
            MeuLog.log(String.Format(Now & " - " + "Produtos" & "       - " + Trim(NomeDoUsuário).PadRight(20) & " - " + "Consultando Produto. " + Codigo + " - " + Sql), App_Path() & "LOGProdutos.dat")
            CamposText()
        End If
    End Function


End Class

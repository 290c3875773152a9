Module Modulo
    Public Conexao, ConexaoEmpresas As OleDb.OleDbConnection
    Public cmd As OleDb.OleDbCommand
    Public MyDR, MyDR2 As OleDb.OleDbDataReader
    Public da As OleDb.OleDbDataAdapter
    Public ds As DataSet
    Public MySql, Sql, Msg As String
    Public ConnectionString, ConnectionStringImposto, ConnectionStringCest, ConnectionStringNCM, ConnectionStringKardex As String
    Public TipoBcoDados, TipoDataSql, BancoDeDados, NomeDoBancoDados, PastaSistema, PathSistema, Pathempresa, ArquivoIni As String
    Public CódigoDaEmpresa, CódigoDoUsuário, NomeDoUsuário, CodEmpresa As String
    Public UsuarioSql, senhaSQL, NomeDoBanco, Servidor As String
    Public DecimalValor As Integer = 2
    Public MascaraQtde As String = "0"
    Public Registros, ws_erro As Integer
    Public senhadesconto As Boolean
    Public ws_opção, ws_filtro, ws_codigocombo As String
    Public ws_codSetor, ws_CodMarca, ws_codUnidade, ws_codLocal, ws_codMoeda, ws_codTipoProduto As String
    Public Empresas As Model.Empresa
    Public Oempresa As New BLL.Empresa
    Public Property PermissãoParaAlterar As Boolean
    Public Property PermissãoParaExcluir As Boolean
    Public Property PermissãoParaConsultar As Boolean

    ''' <summary>Pasta do programa, terminada pelo separador.</summary>
    Public Function App_Path() As String
        Return IO.Path.GetFullPath(AppDomain.CurrentDomain.BaseDirectory).TrimEnd(IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar
    End Function

    Private Function ChaveDaLinha(ByVal linha As String) As String
        If linha.Contains("=") Then Return linha.Split("="c)(0).Trim Else Return Nothing
    End Function

    Private Function Secao(ByVal linha As String) As String
        If linha.Trim.StartsWith("[") Then Return linha.Trim.Trim("["c, "]"c).Trim Else Return Nothing
    End Function

    Public Function Fu_le_Meuini(ByVal Sessao As String, ByVal Chave As String, ByVal Tamanho As Integer) As String
        If Not IO.File.Exists(ArquivoIni) Then Return ""
        Dim atual As String = Nothing
        For Each linha In IO.File.ReadAllLines(ArquivoIni)
            If Secao(linha) IsNot Nothing Then
                atual = Secao(linha)
            ElseIf String.Equals(atual, Sessao, StringComparison.OrdinalIgnoreCase) AndAlso String.Equals(ChaveDaLinha(linha), Chave, StringComparison.OrdinalIgnoreCase) Then
                Return Left(linha.Substring(linha.IndexOf("=") + 1).Trim, Tamanho)
            End If
        Next
        Return ""
    End Function

    Public Sub EscreveIni(ByVal Sessao As String, ByVal Chave As String, ByVal Valor As String)
        Dim linhas As New List(Of String)
        If IO.File.Exists(ArquivoIni) Then linhas.AddRange(IO.File.ReadAllLines(ArquivoIni))
        Dim fim As Integer = -1
        For i = 0 To linhas.Count - 1
            If Secao(linhas(i)) IsNot Nothing Then
                If fim >= 0 Then Exit For
                If String.Equals(Secao(linhas(i)), Sessao, StringComparison.OrdinalIgnoreCase) Then fim = i + 1
            ElseIf fim >= 0 Then
                If String.Equals(ChaveDaLinha(linhas(i)), Chave, StringComparison.OrdinalIgnoreCase) Then
                    linhas(i) = Chave & "=" & Valor
                    IO.File.WriteAllLines(ArquivoIni, linhas)
                    Exit Sub
                End If
                If linhas(i).Trim <> "" Then fim = i + 1
            End If
        Next
        If fim < 0 Then
            linhas.Add("[" & Sessao & "]")
            fim = linhas.Count
        End If
        linhas.Insert(fim, Chave & "=" & Valor)
        IO.File.WriteAllLines(ArquivoIni, linhas)
    End Sub

    ''' <summary>A senha SQL da empresa é usada como está gravada em Empresa.mdb.</summary>
    Public Function CripSenha(ByVal Senha As String) As String
        Return Senha
    End Function

    Public Function Ean13(ByVal Codigo As String) As Boolean
        If Not Left(Codigo, 13) Like "#############" Then Return False
        Dim soma As Integer = 0
        For i = 1 To 12
            soma += CInt(Mid(Codigo, i, 1)) * If(i Mod 2 = 0, 3, 1)
        Next
        Return CInt(Mid(Codigo, 13, 1)) = (10 - soma Mod 10) Mod 10
    End Function

    Public Function TrocaPontoVirgula(ByVal Texto As String) As String
        Return Replace(Texto, ",", ".")
    End Function

    Public Function ConverteDataSQL(ByVal Texto As String) As String
        Return Format(CDate(Texto), "yyyy-MM-dd HH:mm:ss")
    End Function

    Public Function FormatarData(ByVal Data As Date) As String
        Return Format(Data, "dd/MM/yyyy")
    End Function
End Module

Public Class MeuLog
    Public Shared Sub log(ByVal Texto As String, ByVal Arquivo As String)
        IO.File.AppendAllText(Arquivo, Texto & vbCrLf)
    End Sub
End Class

' Stand-in for System.Data.OleDb (Jet .mdb and SQL Server through OLE DB): the same calls, run on
' SQLite files through Mono.Data.Sqlite. Jet's Data Source is the file; a SQL Server catalog is
' <catalog>.db in the folder PRODUTOS_SQLSERVER_DIR (default "sqlserver" beside the program).
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Lite As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(FormatSql))
            SqliteFunction.RegisterFunction(GetType(ConvertSql))
        End Sub

        Public Sub New(Optional conexao As String = "")
            ConnectionString = conexao
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Lite Is Nothing, ConnectionState.Closed, Lite.State)
            End Get
        End Property

        Public Sub Open()
            Dim arquivo = Valor("Data Source").Replace("\", "/")
            If Valor("Provider").ToUpper.StartsWith("SQLOLEDB") Then
                Dim pasta = If(Environment.GetEnvironmentVariable("PRODUTOS_SQLSERVER_DIR"), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sqlserver"))
                arquivo = IO.Path.Combine(pasta, Valor("Initial Catalog") & ".db")
            End If
            Lite = New SqliteConnection("Data Source=" & arquivo & ";FailIfMissing=True")
            Lite.Open()
        End Sub

        Private Function Valor(chave As String) As String
            Return Regex.Match(ConnectionString, chave & "\s*=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim
        End Function

        Public Sub Close()
            If Lite IsNot Nothing Then Lite.Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        Public Sub AddWithValue(nome As String, valor As Object)
            Add(valor)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        ''' <summary>
        ''' This stub stores CommandTimeout but never uses it; System.Data.OleDb passes it on to the
        ''' provider.
        ''' </summary>
        Public Property CommandTimeout As Integer
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(Optional sql As String = "", Optional conexao As OleDbConnection = Nothing)
            CommandText = sql
            Connection = conexao
        End Sub

        ''' <summary>
        ''' Here a closed connection is opened and closed around the call; System.Data.OleDb throws
        ''' InvalidOperationException when ExecuteNonQuery or ExecuteReader finds the connection
        ''' closed.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Return Executar(Function(c) c.ExecuteNonQuery())
        End Function

        Public Function ExecuteReader(Optional comportamento As CommandBehavior = CommandBehavior.Default) As OleDbDataReader
            Dim leitor As New OleDbDataReader(Tabela())
            ' The stub closes the connection at once, after reading every row; in
            ' System.Data.OleDb, CloseConnection waits until the reader is closed.
            If (comportamento And CommandBehavior.CloseConnection) <> 0 Then Connection.Close()
            Return leitor
        End Function

        Friend Function Tabela() As DataTable
            Dim t As New DataTable
            Executar(Function(c) New SqliteDataAdapter(c).Fill(t))
            Return t
        End Function

        ' A closed connection is opened for the one call and closed again, as Fill does.
        Private Function Executar(acao As Func(Of SqliteCommand, Integer)) As Integer
            Dim abriu = Connection.State <> ConnectionState.Open
            If abriu Then Connection.Open()
            Try
                ' Traduzir rewrites the SQL before it runs, whereas System.Data.OleDb sends
                ' CommandText to the provider as written.
                Using c As New SqliteCommand(SQLite.Traduzir(CommandText), Connection.Lite)
                    For Each v In Parameters
                        c.Parameters.Add(New SqliteParameter With {.Value = SQLite.Valor(v)})
                    Next
                    Return acao(c)
                End Using
            Finally
                If abriu Then Connection.Close()
            End Try
        End Function
    End Class

    ' The rows are read at once, so no SQLite statement stays open behind a reader left unclosed.
    Public Class OleDbDataReader
        Private ReadOnly Linhas As DataTable
        Private Atual As Integer = -1

        Friend Sub New(t As DataTable)
            Linhas = t
        End Sub

        Public Function Read() As Boolean
            Atual += 1
            Return Atual < Linhas.Rows.Count
        End Function

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Linhas.Rows.Count > 0
            End Get
        End Property

        Default Public ReadOnly Property Item(coluna As String) As Object
            Get
                Return Linhas.Rows(Atual)(coluna)
            End Get
        End Property

        Default Public ReadOnly Property Item(indice As Integer) As Object
            Get
                Return Linhas.Rows(Atual)(indice)
            End Get
        End Property

        ''' <summary>
        ''' Empty in this stub; the real Close frees the reader and, with CloseConnection, also
        ''' closes the connection.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(sql As String, conexao As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, conexao)
        End Sub

        Public Function Fill(ds As DataSet, tabela As String) As Integer
            Dim t = SelectCommand.Tabela()
            t.TableName = tabela
            ds.Merge(t)
            Return t.Rows.Count
        End Function

        Public Function Fill(dt As DataTable) As Integer
            Dim t = SelectCommand.Tabela()
            dt.Merge(t)
            Return t.Rows.Count
        End Function
    End Class

    ' What Jet and SQL Server take and SQLite lacks, rewritten before the statement runs.
    Friend Module SQLite
        Function Traduzir(sql As String) As String
            sql = Regex.Replace(sql, "'(?:[^']|'')*'|\[[^\]]*\]|[^'\[]+", Function(m) If(m.Value.StartsWith("'"), Literal(m.Value), If(m.Value.StartsWith("["), m.Value, Codigo(m.Value))))
            Dim top = Regex.Match(sql, "^(\s*select\s+(?:distinct\s+)?)top\s+(\d+)\s+(.*?)[\s;]*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If top.Success Then sql = top.Groups(1).Value & top.Groups(3).Value & " limit " & top.Groups(2).Value
            Return sql
        End Function

        Private Function Codigo(c As String) As String
            c = Regex.Replace(c, "#([^#]*)#", Function(m) Literal("'" & DataJet(m.Groups(1).Value) & "'"))
            c = c.Replace("/", "*1.0/")
            c = Regex.Replace(c, "\bdelete\s+\*\s+from\b", "delete from", RegexOptions.IgnoreCase)
            c = Regex.Replace(c, "\b(drop\s+index\s+\S+)\s+on\s+\S+", "$1", RegexOptions.IgnoreCase)
            c = Regex.Replace(c, "\bconvert\s*\(\s*(\w+\s*(?:\(\s*\d+\s*(?:,\s*\d+\s*)?\))?)\s*,", "convert('$1',", RegexOptions.IgnoreCase)
            ' An alias of several words, as the services grid takes a label's text: "as Preço 1,".
            Return Regex.Replace(c, "\bas\s+((?:(?!from\b)[^\s,\[\]()]+\s+)+(?!from\b)[^\s,\[\]()]+)(?=\s*,|\s+from\b)", "as [$1]", RegexOptions.IgnoreCase)
        End Function

        ' Jet reads #05/12/2026# month first, and day first only where month first is no date.
        Private Function DataJet(d As String) As String
            Dim data As Date
            Return If(Date.TryParse(d, CultureInfo.InvariantCulture, DateTimeStyles.None, data), data.ToString("yyyy-MM-dd HH:mm:ss"), d)
        End Function

        Private Function Literal(l As String) As String
            Dim v = Valor(l.Substring(1, l.Length - 2))
            Return If(TypeOf v Is Decimal, CType(v, Decimal).ToString(CultureInfo.InvariantCulture), "'" & v & "'")
        End Function

        ' Text that the code builds in the program's culture: dates ("25/12/2024 10:30:00",
        ' "2024-12-25") as yyyy-MM-dd HH:mm:ss, as Mono.Data.Sqlite stores a Date; numbers with a
        ' decimal comma ("1.234,56") as numbers.
        Function Valor(v As Object) As Object
            Dim s = TryCast(v, String)
            If s Is Nothing Then Return v
            If Regex.IsMatch(s, "^(\d{1,2}/\d{1,2}/\d{4}|\d{4}-\d{2}-\d{2})( \d{1,2}:\d{2}(:\d{2})?)?$") Then Return Date.Parse(s).ToString("yyyy-MM-dd HH:mm:ss")
            If Regex.IsMatch(s, "^-?(\d{1,3}(\.\d{3})+|\d+),\d+$") Then Return Decimal.Parse(s)
            Return s
        End Function
    End Module

    <SqliteFunction(Name:="format", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FormatSql
        Inherits SqliteFunction

        Public Overrides Function Invoke(a() As Object) As Object
            Return If(IsDBNull(a(0)), a(0), Format(a(0), CStr(a(1))))
        End Function
    End Class

    ' convert('varchar(10)', data, 103), convert('decimal(15,2)', x), convert('money', x).
    <SqliteFunction(Name:="convert", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class ConvertSql
        Inherits SqliteFunction

        Public Overrides Function Invoke(a() As Object) As Object
            Dim tipo = CStr(a(0)).ToLower
            If IsDBNull(a(1)) Then Return a(1)
            If tipo.Contains("char") Then Return If(a.Length > 2, CDate(a(1)).ToString("dd/MM/yyyy"), CStr(a(1)))
            Dim casas = Regex.Match(tipo, ",\s*(\d+)").Groups(1).Value
            Return Math.Round(CDbl(a(1)), If(casas <> "", CInt(casas), If(tipo = "money", 4, 0)))
        End Function
    End Class

End Namespace

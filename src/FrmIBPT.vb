''' <summary>
''' Replaces the IBPT tax table with the rows of a semicolon-separated file the user picks, then
''' stores the file's end-of-validity date in the ini. btArquivo_Click opens the file picker and
''' closes the form only when CarregarIBPT returns True. CarregarIBPT checks the header and first
''' data row before touching the database, deletes every existing row, and inserts each line in
''' turn. An error shows a message and returns False, and the date is then not written.
''' </summary>
Public Class FrmIBPT
    Private Const Cabecalho As String = "codigo;ex;tipo;descricao;nacionalfederal;importadosfederal;estadual;municipal;vigenciainicio;vigenciafim;chave;versao;fonte"

    Private Sub btArquivo_Click(sender As Object, e As EventArgs) Handles btArquivo.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If CarregarIBPT(OpenFileDialog1.FileName) Then Me.Close()
    End Sub

    ''' <summary>Troca as linhas da tabela IBPT pelas do arquivo e grava ValidadeIBPT (vigenciafim).</summary>
    Friend Function CarregarIBPT(ByVal Arquivo As String) As Boolean
        ' Lines are read as ISO-8859-1 and blank lines are dropped, so a trailing empty line does
        ' not become a row.
        Dim linhas = IO.File.ReadAllLines(Arquivo, System.Text.Encoding.GetEncoding("iso-8859-1")).Where(Function(l) l.Trim <> "").ToArray
        ' The header must equal Cabecalho after trimming and lowercasing, and the first data row
        ' needs at least 13 fields. Otherwise the table is left untouched.
        If linhas.Length < 2 OrElse linhas(0).Trim.ToLower <> Cabecalho OrElse linhas(1).Split(";"c).Length < 13 Then
            MsgBox("Arquivo inválido: não é a tabela IBPT.", MsgBoxStyle.Critical, "Tabela IBPT")
            Return False
        End If
        ' Field 9 is vigenciafim. The first data row's value is the one later saved as
        ' ValidadeIBPT.
        Dim Validade As String = linhas(1).Split(";"c)(9).Trim
        Dim cn As New OleDb.OleDbConnection(ConnectionStringImposto)
        Try
            cn.Open()
            Dim comando As New OleDb.OleDbCommand("delete from IBPT", cn)
            comando.ExecuteNonQuery()
            comando.CommandText = "insert into IBPT (codigo,ex,tipo,descricao,nacionalfederal,importadosfederal,estadual,municipal,vigenciainicio,vigenciafim,chave,versao,fonte) values (?,?,?,?,?,?,?,?,?,?,?,?,?)"
            For Each linha In linhas.Skip(1)
                Dim campos = linha.Split(";"c)
                ' The command is reused, so its parameters are cleared for each line. OLE DB binds
                ' "?" by position, so fields 0 to 12 must follow the column list order.
                comando.Parameters.Clear()
                For i = 0 To 12
                    If i >= 4 And i <= 7 Then
                        ' Val reads up to the first character it cannot use and takes a dot as the
                        ' decimal point, so "12,5" gives 12.
                        comando.Parameters.AddWithValue("?", Val(campos(i)))
                    ElseIf i = 8 Or i = 9 Then
                        ' CDate reads the dates with the current culture.
                        comando.Parameters.AddWithValue("?", CDate(campos(i)))
                    Else
                        comando.Parameters.AddWithValue("?", campos(i).Trim)
                    End If
                Next
                comando.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox("Erro ao carregar a tabela IBPT: " & ex.Message, MsgBoxStyle.Critical, "Tabela IBPT")
            Return False
        Finally
            cn.Close()
        End Try
        ' Reached only when every line was inserted.
        EscreveIni("Produtos", "ValidadeIBPT", Validade)
        Return True
    End Function
End Class

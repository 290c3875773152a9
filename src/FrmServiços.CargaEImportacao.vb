Partial Public Class FrmServiços

    ''' <summary>
    ''' Attached in the constructor rather than with Handles. The sort texts added here must match
    ''' the cases in MostraGrid exactly. Arquivo is the base path Button5_Click uses for the PDF.
    ''' The adapter opens and closes its own connection.
    ''' </summary>
    Private Sub Serviços_Load(sender As Object, e As EventArgs)
        Dim Tipos As New DataTable
        da = New OleDb.OleDbDataAdapter("select descrição from tiposervicos", New OleDb.OleDbConnection(ConnectionString))
        da.Fill(Tipos)
        ComboBoxServiços.Items.Clear()
        For Each Tipo As DataRow In Tipos.Rows
            ComboBoxServiços.Items.Add(Tipo(0).ToString.Trim)
        Next
        ComboClassificar.Items.Clear()
        ComboClassificar.Items.AddRange(New Object() {"Produto", "Descrição do Produto", "Serviço"})
        Arquivo = App_Path() & "Serviços"
        MostraGrid()
    End Sub

    ''' <summary>Importa serviços de um arquivo texto, uma linha por serviço: código;serviço;preço 1;preço 2;preço 3.</summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs)
        Dim Abrir As New OpenFileDialog
        Abrir.Filter = "Arquivo texto (*.txt)|*.txt|Todos (*.*)|*.*"
        If Abrir.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Importados As Integer = 0
        Conexao = New OleDb.OleDbConnection(ConnectionString)
        Try
            Conexao.Open()
            For Each Linha As String In IO.File.ReadAllLines(Abrir.FileName)
                Dim Campos() As String = Linha.Split(";"c)
                ' Lines with fewer than five fields, or with an empty code or service, are skipped
                ' without a message. Fields after the fifth are ignored.
                If Campos.Length < 5 OrElse Trim(Campos(0)) = "" OrElse Trim(Campos(1)) = "" Then Continue For
                ' A code and service pair already in servicos is skipped rather than updated, so
                ' importing the same file twice adds nothing.
                cmd = New OleDb.OleDbCommand("select count(*) from servicos where codpro=? and servico=?", Conexao)
                cmd.Parameters.AddWithValue("@codpro", Trim(Campos(0)))
                cmd.Parameters.AddWithValue("@servico", Trim(Campos(1)))
                MyDR = cmd.ExecuteReader()
                MyDR.Read()
                Dim Existe As Boolean = CInt(MyDR(0)) > 0
                MyDR.Close()
                If Existe Then Continue For
                cmd = New OleDb.OleDbCommand("INSERT INTO servicos(codpro,Servico,Valor1,Valor2,Valor3,obs,ultimaAlteração) VALUES(?,?,?,?,?,' ',?)", Conexao)
                cmd.Parameters.AddWithValue("@codpro", Trim(Campos(0)))
                cmd.Parameters.AddWithValue("@servico", Trim(Campos(1)))
                ' Prices are passed as trimmed text and the provider converts them.
                cmd.Parameters.AddWithValue("@valor1", Trim(Campos(2)))
                cmd.Parameters.AddWithValue("@valor2", Trim(Campos(3)))
                cmd.Parameters.AddWithValue("@valor3", Trim(Campos(4)))
                ' The change date goes in as a parameter here, not as a literal as in
                ' IncluirNovoServiço.
                cmd.Parameters.AddWithValue("@data", Today)
                cmd.ExecuteNonQuery()
                Importados += 1
            Next
        Catch ex As Exception
            ' An error ends the loop. Rows inserted before it stay, and the count shown below
            ' covers only those rows.
            MsgBox("Erro Durante Importação dos Serviços. " & Err.Description, MsgBoxStyle.Critical)
        Finally
            Conexao.Close()
        End Try
        ' The count and the grid refresh run even after an error.
        MsgBox(Importados & " Serviços Importados.", MsgBoxStyle.Information)
        MostraGrid()
    End Sub

End Class

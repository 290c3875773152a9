Imports System.Data.OleDb

''' <summary>Cadastro de uma tabela de código e descrição (linha, setor, marca, localização, serviços).</summary>
Public Class CadastroTabela
    ''' <summary>
    ''' These table and column names come from each subclass constructor and are pasted into every
    ''' SQL text. Only data values go through parameters.
    ''' </summary>
    Private Tabela, CampoCódigo, CampoDescrição As String

    Public Sub New(ByVal Tabela As String, ByVal CampoCódigo As String, ByVal CampoDescrição As String, ByVal Título As String)
        InitializeComponent()
        Me.Tabela = Tabela
        Me.CampoCódigo = CampoCódigo
        Me.CampoDescrição = CampoDescrição
        Text = Título
    End Sub

    ''' <summary>
    ''' A fresh connection is opened for each statement. Valores are bound in order, because OLE DB
    ''' "?" markers are positional: the first value fills the first "?".
    ''' </summary>
    Private Sub Executar(ByVal Sql As String, ByVal ParamArray Valores() As Object)
        Conexao = New OleDbConnection(ConnectionString)
        Conexao.Open()
        cmd = New OleDbCommand(Sql, Conexao)
        For Each v In Valores
            cmd.Parameters.AddWithValue("?", v)
        Next
        cmd.ExecuteNonQuery()
        Conexao.Close()
    End Sub

    Private Sub Carregar()
        Dim t As New DataTable
        Conexao = New OleDbConnection(ConnectionString)
        ' Aliasing the columns to Código and Descrição keeps the code in cell 0 and the
        ' description in cell 1. The click, alter and delete handlers read those cells by index.
        da = New OleDbDataAdapter("select " & CampoCódigo & " as Código, " & CampoDescrição & " as Descrição from " & Tabela & " order by " & CampoDescrição, Conexao)
        da.Fill(t)
        DataGridView1.DataSource = t
        ' The reload clears the text box, so after each save the next entry starts empty.
        txtDescrição.Clear()
    End Sub

    Private Sub CadastroTabela_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Carregar()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A header click has RowIndex -1 and is ignored.
        If e.RowIndex >= 0 Then txtDescrição.Text = DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString
    End Sub

    Private Function DescriçãoInformada() As Boolean
        ' Text that is blank after trimming counts as missing, and focus returns to the box.
        If Trim(txtDescrição.Text) <> "" Then Return True
        MsgBox("Informe a descrição.", vbInformation)
        txtDescrição.Focus()
        Return False
    End Function

    Private Sub btIncluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btIncluir.Click
        If Not DescriçãoInformada() Then Exit Sub
        Conexao = New OleDbConnection(ConnectionString)
        Conexao.Open()
        cmd = New OleDbCommand("select max(" & CampoCódigo & ") from " & Tabela, Conexao)
        MyDR = cmd.ExecuteReader()
        MyDR.Read()
        ' The new code is the highest existing code plus one. With a highest code of 7 the new
        ' code is 8. An empty table returns NULL, so the first code is 1.
        Dim Código = If(IsDBNull(MyDR(0)), 0, CInt(MyDR(0))) + 1
        MyDR.Close()
        Conexao.Close()
        Executar("insert into " & Tabela & " (" & CampoCódigo & ", " & CampoDescrição & ") values (?, ?)", Código, Trim(txtDescrição.Text))
        Carregar()
    End Sub

    Private Sub btAlterar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btAlterar.Click
        ' OrElse skips the description check when no row is selected, so no message appears in
        ' that case.
        If DataGridView1.CurrentRow Is Nothing OrElse Not DescriçãoInformada() Then Exit Sub
        ' The row is found by the code in cell 0 of the selected grid row.
        Executar("update " & Tabela & " set " & CampoDescrição & "=? where " & CampoCódigo & "=?", Trim(txtDescrição.Text), DataGridView1.CurrentRow.Cells(0).Value)
        Carregar()
    End Sub

    Private Sub btExcluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btExcluir.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The confirmation shows the description from cell 1. Answering No leaves the table
        ' unchanged.
        If MsgBox("Confirma a exclusão de " & DataGridView1.CurrentRow.Cells(1).Value.ToString & " ?", vbQuestion + vbYesNo) = vbNo Then Exit Sub
        Executar("delete from " & Tabela & " where " & CampoCódigo & "=?", DataGridView1.CurrentRow.Cells(0).Value)
        Carregar()
    End Sub
End Class

Public Class linhas
    Inherits CadastroTabela
    Public Sub New()
        MyBase.New("linha", "linha_codigo", "linha_descricao", "Linhas")
    End Sub
End Class

Public Class setores
    Inherits CadastroTabela
    Public Sub New()
        MyBase.New("setor", "setor_codigo", "setor_descricao", "Setores")
    End Sub
End Class

Public Class marca
    Inherits CadastroTabela
    Public Sub New()
        ' Here the description column has the same name as the table.
        MyBase.New("marca", "código", "marca", "Marcas")
    End Sub
End Class

Public Class locais
    Inherits CadastroTabela
    Public Sub New()
        MyBase.New("localização", "código", "descrição", "Localizações")
    End Sub
End Class

Public Class FrmTiposServiços
    Inherits CadastroTabela
    Public Sub New()
        MyBase.New("tiposervicos", "código", "descrição", "Cadastro de Serviços")
    End Sub
End Class

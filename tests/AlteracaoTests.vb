Imports Produtos

Public Class AlteracaoTests
    Private Shared Banco As String

    ''' <summary>Company 1 with five products, the main window open, then Atualizações filtered on codes de..até.</summary>
    Private Shared Function Filtrada(Optional sql As Boolean = False, Optional de As String = "00002", Optional ate As String = "00004") As AlteracaoProdutos
        Banco = NovaLoja(sql)
        Ler(Banco, "insert into produtos (estoque_codigo, estoque_referência, estoque_descrição, estoque_codbarras, estoque_custoMédio, estoque_avista, estoque_linha, estoque_ativo, estoque_ultvenda, Estoque_Anterior, Entradas) values " &
            "('00001','R1','CANETA AZUL','',4,6,1,1,'2019-01-01',5,5), ('00002','R2','CANETA PRETA','',4,8,2,1,'2025-06-01',5,5), ('00003','R3','LAPIS','123',1,2,2,1,'2019-05-01',5,5), " &
            "('00004','R4','CANETA VERDE','7891234567895',2,9,1,1,'2018-01-01',5,5), ('00005','R5','CADERNO','',10,15,1,1,'2025-01-01',5,5)")
        Ler(Banco, "insert into linha values (1, 'Geral'), (2, 'Escolar')")
        Ler(Banco, "insert into usuario (usuario, senha) values ('MASTER', 'segredo')")
        InicioTests.AbrirCatalogo().Hide()
        Dim f As New AlteracaoProdutos
        f.Show()
        f.txtCodigo1.Text = de
        f.txtCodigo2.Text = ate
        f.Button1.PerformClick()
        Return f
    End Function

    Private Shared Function Coluna(sql As String) As String()
        Return Ler(Banco, sql).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray
    End Function

    <Fact>
    Public Sub FiltroMostraAsLinhasNosDoisDialetos()
        For Each sql In {False, True}
            Dim f = Filtrada(sql)
            Assert.Equal("3 Registros Filtrados.", f.Label1.Text)
            Assert.True(f.btProcessar.Enabled)
            Using c As New Caixas
                f.TxtFiltroDescrição.Text = "caneta"
                f.TxtFiltroNãoDescrição.Text = "verde"
                f.Button1.PerformClick()
                Assert.Equal({"00002"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
                f.Button2.PerformClick()
                Assert.Null(f.DataGridView1.DataSource)
                f.txtCodigo1.Text = "00001"
                f.txtCodigo2.Text = "00005"
                f.txtLinha.Text = "Escolar"
                f.ComboCampos.Text = "Preço a Vista"
                f.ComboSinal.Text = ">"
                f.TxtCampo.Text = "2,5"
                f.Button1.PerformClick()
                Assert.Equal("1 Registros Filtrados.", f.Label1.Text)
                f.Button2.PerformClick()
                f.CheckPorReferencia.Checked = True
                f.txtReferencia1.Text = "R4"
                f.Button1.PerformClick()
                f.txtReferencia2.Text = "R5"
                f.Button1.PerformClick()
                Assert.Equal("2 Registros Filtrados.", f.Label1.Text)
                Assert.Equal({"Favor Selecionar Referência Inicial e Final dos Produtos."}, c.Textos)
            End Using
            f.Close()
        Next
    End Sub
End Class

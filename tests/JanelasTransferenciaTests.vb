Imports Produtos

Public Class JanelasTransferenciaTests
    ''' <summary>
    ''' The thirteen semicolon-separated column names of an IBPT file that the form accepts.
    ''' </summary>
    Private Const Cabecalho = "codigo;ex;tipo;descricao;nacionalfederal;importadosfederal;estadual;municipal;vigenciainicio;vigenciafim;chave;versao;fonte"

    Private Shared Function Jet(banco As String) As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & banco
    End Function

    <Fact>
    Public Sub IBPTCarregaArquivoEGravaValidade()
        ' A fresh temp INI keeps the validity written by the load apart from other tests.
        ArquivoIni = Path.GetTempFileName()
        Dim banco = CriarBanco(Path.GetTempFileName(), "ImpostoIBPT")
        ConnectionStringImposto = Jet(banco)
        ' A seeded row that the load must not keep.
        Ler(banco, "insert into ibpt (codigo) values (?)", "99999999")
        Dim arquivo = Path.GetTempFileName()
        File.WriteAllLines(arquivo, {Cabecalho,
            "01011010;;0;Cavalos reprodutores;4.20;6.20;18.00;0.00;01/01/2025;31/12/2025;ABC123;25.1.A;IBPT",
            "22030000;;0;Cervejas de malte;13.45;15.45;25.00;0.00;01/01/2025;31/12/2025;ABC123;25.1.A;IBPT"})
        Assert.True(New FrmIBPT().CarregarIBPT(arquivo))
        Dim t = Ler(banco, "select codigo, estadual from ibpt order by codigo")
        ' Only the two codes from the file remain, so the load replaces the table's contents
        ' instead of adding to them.
        Assert.Equal({"01011010", "22030000"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("codigo"))))
        ' The value "25.00" is read with a point as its decimal separator, giving 25.
        Assert.Equal(25.0, CDbl(t.Rows(1)("estadual")))
        ' ValidadeIBPT receives the vigenciafim value from the file.
        Assert.Equal("31/12/2025", Fu_le_Meuini("Produtos", "ValidadeIBPT", 15))
    End Sub

    <Fact>
    Public Sub IBPTRecusaArquivoQueNaoEhATabela()
        ArquivoIni = Path.GetTempFileName()
        Dim banco = CriarBanco(Path.GetTempFileName(), "ImpostoIBPT")
        ConnectionStringImposto = Jet(banco)
        Ler(banco, "insert into ibpt (codigo) values (?)", "99999999")
        Dim arquivo = Path.GetTempFileName()
        ' The file has the same column count but other names (federal, importados, inicio, fim),
        ' so the header check rejects it.
        File.WriteAllLines(arquivo, {"codigo;ex;tipo;descricao;federal;importados;estadual;municipal;inicio;fim;chave;versao;fonte", "01011010;;0;Cavalos;4.20;6.20;18.00;0.00;01/01/2025;31/12/2025;ABC123;25.1.A;IBPT"})
        Using caixas As New Caixas
            Assert.False(New FrmIBPT().CarregarIBPT(arquivo))
            ' The rejection shows exactly one message.
            Assert.Single(caixas.Textos)
        End Using
        ' A rejected file writes no validity and leaves the seeded row in place.
        Assert.Equal("", Fu_le_Meuini("Produtos", "ValidadeIBPT", 15))
        Assert.Equal(1, Ler(banco, "select codigo from ibpt").Rows.Count)
    End Sub

    <Fact>
    Public Sub TransfereTresUnidadesERecusaQuantidadeZero()
        ' A Matriz em Jet; a Filial no SQL Server, cujo catálogo o stand-in guarda nesta pasta.
        Dim pasta = Directory.CreateDirectory(If(Environment.GetEnvironmentVariable("PRODUTOS_SQLSERVER_DIR"), App_Path() & "sqlserver")).FullName
        ' Filial2.db is named after NomeDoBanco 'Filial2' of company 2.
        Dim loja1 = CriarBanco(Path.GetTempFileName(), "Dados"), loja2 = CriarBanco(Path.Combine(pasta, "Filial2.db"), "Dados")
        Dim empresas = CriarBanco(App_Path() & "Empresa.mdb", "Empresa")
        Ler(empresas, "insert into empresa (código, empresa, BancoDeDados) values (1, 'Matriz', ?)", loja1)
        ' Company 1 points at loja1 by file path; company 2 is of SQL type and is found by
        ' database name and server.
        Ler(empresas, "insert into empresa (código, empresa, TipoBcoDados, NomeDoBanco, Servidor) values (2, 'Filial', 'SQL', 'Filial2', 'srv')")
        For Each loja In {loja1, loja2}
            ' Both stores start with product 001 at 10 entries and 0 exits.
            Ler(loja, "insert into produtos (estoque_codigo, estoque_descrição, Entradas, Saídas) values ('001', 'Caneta', 10, 0)")
        Next
        File.Delete(App_Path() & "LOGProdutos.dat")
        ConnectionString = Jet(loja1)
        ' The current company is 1, so the combo offers the other company, Filial.
        CódigoDaEmpresa = "1"
        Dim f As New FrmTransferirEstoque
        f.Show()
        Assert.Equal("Filial", f.ComboEmpresa.Text)
        f.txtcodpro.Text = "001"
        Using caixas As New Caixas
            f.txtquantidade.Text = "0"
            ' Quantity 0 is refused with the first message and moves nothing.
            f.btTransferir.PerformClick()
            f.txtquantidade.Text = "3"
            f.btTransferir.PerformClick()
            Assert.Equal({"Informe a quantidade a transferir.", "Transferência efetuada."}, caixas.Textos)
        End Using
        f.Close()
        ' The Matriz exits go from 0 to 3, and the Filial entries go from 10 + 3 to 13.
        Assert.Equal(3.0, CDbl(Ler(loja1, "select Saídas from produtos").Rows(0)(0)))
        Assert.Equal(13.0, CDbl(Ler(loja2, "select Entradas from produtos").Rows(0)(0)))
        ' The transfer writes the product code to the log.
        Assert.Contains("001", File.ReadAllText(App_Path() & "LOGProdutos.dat"))
    End Sub
End Class

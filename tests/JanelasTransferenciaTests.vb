Imports Produtos

Public Class JanelasTransferenciaTests
    <Fact>
    Public Sub IBPTRecusaArquivoQueNaoEhATabela()
        ArquivoIni = Path.GetTempFileName()
        Dim arquivo = Path.GetTempFileName()
        File.WriteAllLines(arquivo, {"codigo;descricao;aliquota", "01011010;Cavalos;4.20"})
        Using caixas As New Caixas
            Assert.False(New FrmIBPT().CarregarIBPT(arquivo))
            Assert.Single(caixas.Textos)
        End Using
        Assert.Equal("", Fu_le_Meuini("Produtos", "ValidadeIBPT", 15))
    End Sub
End Class

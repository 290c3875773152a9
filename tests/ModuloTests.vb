Imports Produtos

Public Class ModuloTests
    <Fact>
    Public Sub Ean13ConfereDigito()
        Assert.True(Ean13("7891234567895"))
        Assert.False(Ean13("7891234567899"))
    End Sub

    <Fact>
    Public Sub IniGravaLeCortaEFalta()
        ArquivoIni = Path.GetTempFileName()
        File.WriteAllLines(ArquivoIni, {"[Sistema]", "DecimalValor=3", "", "[Produtos]", "LabelAvista=Vista"})
        EscreveIni("produtos", "ValidadeIBPT", "31/12/2030")
        EscreveIni("Sistema", "decimalvalor", "4")
        EscreveIni("Novo", "Chave", "x")
        Assert.Equal("31/12/2030", Fu_le_Meuini("Produtos", "validadeibpt", 15))
        Assert.Equal("Vista", Fu_le_Meuini("Produtos", "LabelAvista", 20))
        Assert.Equal("4", Fu_le_Meuini("Sistema", "DecimalValor", 10))
        Assert.Equal("x", Fu_le_Meuini("Novo", "Chave", 3))
        Assert.Equal("31/12", Fu_le_Meuini("Produtos", "ValidadeIBPT", 5))
        Assert.Equal("", Fu_le_Meuini("Sistema", "ValidadeIBPT", 15))
        Assert.Equal(8, File.ReadAllLines(ArquivoIni).Length)
        File.Delete(ArquivoIni)
    End Sub
End Class

Imports Produtos

Public Class ModuloTests
    <Fact>
    Public Sub Ean13ConfereDigito()
        ' The digits 789123456789, weighted 1,3,1,3… from the left, sum to 36 + 3·33 = 135. Then
        ' (10 − 135 mod 10) mod 10 = 5, which is the last digit; a final 9 fails.
        Assert.True(Ean13("7891234567895"))
        Assert.False(Ean13("7891234567899"))
    End Sub

    <Fact>
    Public Sub IniGravaLeCortaEFalta()
        ArquivoIni = Path.GetTempFileName()
        ' The file starts with five lines, including a blank one between the sections.
        File.WriteAllLines(ArquivoIni, {"[Sistema]", "DecimalValor=3", "", "[Produtos]", "LabelAvista=Vista"})
        ' Section and key names differ in case from the file and from the reads below, so both are
        ' matched without regard to case.
        EscreveIni("produtos", "ValidadeIBPT", "31/12/2030")
        ' Replaces DecimalValor=3 in place without adding a line.
        EscreveIni("Sistema", "decimalvalor", "4")
        ' The missing section is appended together with its key.
        EscreveIni("Novo", "Chave", "x")
        Assert.Equal("31/12/2030", Fu_le_Meuini("Produtos", "validadeibpt", 15))
        Assert.Equal("Vista", Fu_le_Meuini("Produtos", "LabelAvista", 20))
        Assert.Equal("4", Fu_le_Meuini("Sistema", "DecimalValor", 10))
        Assert.Equal("x", Fu_le_Meuini("Novo", "Chave", 3))
        ' The last argument caps the length, so 5 keeps only the first five characters of the
        ' stored value.
        Assert.Equal("31/12", Fu_le_Meuini("Produtos", "ValidadeIBPT", 5))
        ' A key that exists only in another section reads as "".
        Assert.Equal("", Fu_le_Meuini("Sistema", "ValidadeIBPT", 15))
        ' The 8 lines are the 5 original ones, plus ValidadeIBPT under Produtos, plus [Novo] and
        ' Chave=x; the DecimalValor change adds none.
        Assert.Equal(8, File.ReadAllLines(ArquivoIni).Length)
        File.Delete(ArquivoIni)
    End Sub

    <Fact>
    Public Sub ProdutoEEmpresaLocalizadosOuNao()
        Dim banco = CriarBanco(App_Path() & "modulo01.mdb", "Dados")
        Ler(banco, "insert into produtos (estoque_codigo, estoque_descrição, Entradas, estoque_grade) values ('00001', 'Caneta', 5, 1)")
        ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & banco
        ' The query reads through the shared ConnectionString set just above.
        Dim p = New BLL.Produtos().ConsultarProdutoPorCódigo("00001")
        Assert.Equal("Caneta", p.estoque_descrição)
        ' entradas comes back as a Decimal, estoque_grade 1 as True, and the unset
        ' estoque_Cadastro as DBNull rather than Nothing.
        Assert.Equal(5D, p.entradas)
        Assert.True(p.estoque_grade)
        Assert.True(IsDBNull(p.estoque_Cadastro))
        ' An unknown code gives Nothing.
        Assert.Null(New BLL.Produtos().ConsultarProdutoPorCódigo("00002"))

        CriarBanco(App_Path() & "Empresa.mdb", "Empresa")
        Ler(App_Path() & "Empresa.mdb", "insert into empresa (Código, NomeDaEmpresa, j, BancoDeDados) values (1, 'Loja Um', 'NOSSA LOJA', '" & banco & "')")
        Dim e = New BLL.Empresa().ConsultarEmpresaPorCódigo("1")
        Assert.Equal("Loja Um", e.NomeDaEmpresa)
        Assert.Equal(banco, e.BancoDeDados)
        ' The lookup is called once with the string "1" and once with the Integer 2; company 2
        ' does not exist and gives Nothing.
        Assert.Null(New BLL.Empresa().ConsultarEmpresaPorCódigo(2))
    End Sub
End Class

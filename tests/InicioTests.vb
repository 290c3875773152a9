Imports Produtos

Public Class InicioTests
    ''' <summary>The main window opened as the program opens it: Load on company 1's database.</summary>
    Friend Shared Function AbrirCatalogo() As CatalogoProdutos
        Dim f As New CatalogoProdutos
        Using New Caixas
            ' Show runs the form's Load. Any messages it raises go to a Caixas that is disposed at
            ' once, so the calling test starts with its own.
            f.Show()
        End Using
        Return f
    End Function

    <Fact>
    Public Sub CatalogoAbreComContagemTituloECombos()
        Dim banco = NovaLoja()
        Ler(banco, "insert into produtos (estoque_codigo, estoque_descrição) values ('00001', 'Caneta'), ('00002', 'Lápis')")
        Ler(banco, "insert into linha values (1, 'Escolar'), (2, 'Escritório')")
        Ler(banco, "insert into unidade values (1, 'UN')")
        File.WriteAllText(App_Path() & "Produtos.ex", "")
        Dim f = AbrirCatalogo()
        ' The expected count text ends with a space.
        Assert.Equal("2 Produtos ", f.textbox1.Text)
        Assert.Contains(" - Empresa: 1 - LOJA TESTE", f.Text)
        Assert.Contains("Validade IBPT: 31/12/2099", f.Text)
        Assert.Equal({"Escolar", "Escritório"}, f.txtLinha.Items.Cast(Of Object).Select(Function(x) CStr(x)))
        Assert.Equal({"UN"}, f.txtUnidade.Items.Cast(Of Object).Select(Function(x) CStr(x)))
        ' The window is hidden, not disposed; Loja in CatalogoTests disposes such leftover catalog
        ' windows.
        f.Hide()
    End Sub
End Class
